-- params: @datumOd, @datumDo, @klient
-- The changes of the client's care locks (frmKlient's print of the lock history): the entries of LOCK_KLIENT_HISTORY of
-- the client @klient changed from @datumOd through the day @datumDo, oldest first.
SELECT K.PRAJM AS KLIENT, H.xuser AS xuser, H.host AS host, H.old_from AS old_from, H.old_to AS old_to,
  H.new_from AS new_from, H.new_to AS new_to, H.changed AS changed
FROM LOCK_KLIENT_HISTORY H
  INNER JOIN KLIENT K ON K.ID = H.klient
WHERE H.klient = @klient AND H.changed >= @datumOd AND H.changed < DATEADD(day, 1, @datumDo)
ORDER BY H.changed, H.ID
