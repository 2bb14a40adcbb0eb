-- params: @DatumOd, @DatumDo
-- "Počet klientů dle formy úkonu" (rptUkonyDleFormyCelkem): per form of the service (UKON.FORMA: Terénní, Ambulantní, Pobytová)
-- the clients who had care (PECE, POCET <> 0) of that form from @DatumOd through the day @DatumDo.
SELECT CASE U.FORMA WHEN 1 THEN 'Terénní' WHEN 2 THEN 'Ambulantní' WHEN 3 THEN 'Pobytová' END AS SLUZBA, COUNT(DISTINCT R.KLIENT) AS POCET
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND PE.POCET <> 0
GROUP BY U.FORMA
ORDER BY U.FORMA
