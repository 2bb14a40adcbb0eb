-- params: @DatumOd, @DatumDo
-- "Denní počty klientů" (rptDenniPoctyKlientu): per day from @DatumOd through @DatumDo with care (PECE, POCET > 0), pocet the
-- clients cared for that day and cena the price of that care (POCET × CENAUKONU).
SELECT PE.DATUM AS datum, COUNT(DISTINCT R.KLIENT) AS pocet, CAST(SUM(PE.POCET * PE.CENAUKONU) AS money) AS cena
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND PE.POCET > 0
GROUP BY PE.DATUM
ORDER BY PE.DATUM
