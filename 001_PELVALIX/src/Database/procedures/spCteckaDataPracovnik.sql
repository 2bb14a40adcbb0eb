-- params: @PracovnikID, @DatumOd, @DatumDo, @SeznamUkonu
-- A worker's day by day summary of the chosen services (rptCteckaDataPracovnik, "Denní přehled vybraných kódů dle
-- pečovatelky"): the processed reader visits (CTECKAZPRACOVANI) of the worker @PracovnikID begun from @DatumOd through the
-- day @DatumDo, of the services in @SeznamUkonu (comma-separated UKON IDs; empty: all), per day and service: the counts
-- summed, with the service's unit.
SELECT dbo.DatumBezCasu(Z.DATUMOD) AS datum, U.NAZEV AS nazev, CAST(SUM(Z.POCET) AS money) AS celkem, U.JEDNOTKA AS jednotka
FROM CTECKAZPRACOVANI Z
  INNER JOIN UKON U ON U.ID = Z.UKON
WHERE Z.PRACOVNIK = @PracovnikID AND Z.DATUMOD >= @DatumOd AND Z.DATUMOD < DATEADD(day, 1, @DatumDo)
  AND (ISNULL(@SeznamUkonu, '') = '' OR ',' + @SeznamUkonu + ',' LIKE '%,' + CAST(U.ID AS varchar(12)) + ',%')
GROUP BY dbo.DatumBezCasu(Z.DATUMOD), U.NAZEV, U.JEDNOTKA
ORDER BY 1, 2
