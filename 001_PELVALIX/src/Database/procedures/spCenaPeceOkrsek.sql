-- params: @DatumOd, @DatumDo, @Okrsek
-- Chart "Příjmy v okrsku" (rptCenaPece): the price of the care (POCET × CENAUKONU, as the other income charts) of the clients
-- of the district @Okrsek (OKRSEK.ID) from @DatumOd through the day @DatumDo, per month (MESIC month/year).
SELECT CAST(MONTH(PE.DATUM) AS varchar(2)) + '/' + CAST(YEAR(PE.DATUM) AS varchar(4)) AS MESIC,
  CAST(SUM(PE.POCET * PE.CENAUKONU) AS money) AS CELKEM
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
WHERE K.OKRSEK = @Okrsek AND PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo)
GROUP BY YEAR(PE.DATUM), MONTH(PE.DATUM)
ORDER BY YEAR(PE.DATUM), MONTH(PE.DATUM)
