-- params: @DatumOd, @DatumDo
-- Statistics, contracts issued (rptStatROZHODNUTI): every contract dated (DROZHODNUTI, the date of issue, not the start of care)
-- from @DatumOd through @DatumDo; a contract not yet numbered ('<není>') is not issued.
SELECT K.PRAJM AS PRAJM, R.DROZHODNUTI AS DROZHODNUTI, R.CJEDNACI AS CJEDNACI
FROM ROZHODNUTI R
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
WHERE R.DROZHODNUTI >= @DatumOd AND R.DROZHODNUTI < DATEADD(day, 1, @DatumDo) AND ISNULL(R.CJEDNACI, '') <> '<není>'
ORDER BY R.DROZHODNUTI, K.PRIJMENI, K.JMENO
