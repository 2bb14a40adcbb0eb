-- params: @id
-- The full report's care plans: the client's plans (revize), newest first, with the next review and the key worker.
SELECT R.DATUM AS DATUM, R.revize AS REVIZE, P.PRAJM AS PRAJM
FROM revize R
  LEFT JOIN PRACOVNIK P ON P.ID = R.klicovy
WHERE R.KLIENT = @id
ORDER BY R.DATUM DESC
