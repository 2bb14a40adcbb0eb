-- params: @KlientID
-- The client's dated contracts (not ends of care) whose services a care plan can take over ("jiná smlouva"), newest first.
SELECT R.ID AS id,
  'Smlouva ' + ISNULL(R.CJEDNACI, '') + ' od ' + CONVERT(varchar(10), R.DZAHAJENI, 104) AS POPIS
FROM ROZHODNUTI R
WHERE R.KLIENT = @KlientID AND R.DZAHAJENI IS NOT NULL AND ISNULL(R.TYP, 0) <> 4
ORDER BY R.DZAHAJENI DESC
