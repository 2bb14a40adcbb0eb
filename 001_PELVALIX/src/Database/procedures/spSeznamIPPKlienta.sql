-- params: @KlientID
-- The client card's care plans tab (IPP): the client's plans (revize), newest first, numbered by date, with the key worker, the
-- date drawn up, the next review and the lock.
SELECT R.ID AS ID,
  (SELECT COUNT(*) FROM revize R2 WHERE R2.KLIENT = R.KLIENT AND (R2.DATUM < R.DATUM OR (R2.DATUM = R.DATUM AND R2.ID <= R.ID))) AS [Pořadí],
  P.PRAJM AS [Pracovník],
  R.DATUM AS [Sestavení],
  R.revize AS [Revize],
  R.ZAMEK AS ZAMEK
FROM revize R
  LEFT JOIN PRACOVNIK P ON P.ID = R.klicovy
WHERE R.KLIENT = @KlientID
ORDER BY R.DATUM DESC, R.ID DESC
