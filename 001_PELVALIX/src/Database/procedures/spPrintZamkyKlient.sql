-- params: @datumOd, @datumDo, @klient
-- The history of the client's care locks (rptLockKlientHistory): the changes (LOCK_KLIENT_HISTORY) made from @datumOd through the
-- day @datumDo, who made them, from where, and the period before and after.
SELECT K.PRAJM AS KLIENT, H.xuser AS xuser, H.host AS host, H.old_from AS old_from, H.old_to AS old_to, H.new_from AS new_from,
  H.new_to AS new_to, H.changed AS changed
FROM LOCK_KLIENT_HISTORY H
  LEFT JOIN KLIENT K ON K.ID = H.klient
WHERE H.klient = @klient AND H.changed >= @datumOd AND H.changed < DATEADD(day, 1, @datumDo)
ORDER BY H.changed
