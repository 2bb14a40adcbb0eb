-- params: @PracovnikID, @DatumOd, @DatumDo, @SeznamUkonu
-- As spCteckaDataPracovnik, summed over the whole period (rptCteckaDataPracovnikSum, "Souhrn vybraných kódů dle
-- pečovatelky"): per service, the counts of the worker's processed reader visits, with the service's unit.
SELECT U.NAZEV AS nazev, CAST(SUM(Z.POCET) AS money) AS celkem, U.JEDNOTKA AS jednotka
FROM CTECKAZPRACOVANI Z
  INNER JOIN UKON U ON U.ID = Z.UKON
WHERE Z.PRACOVNIK = @PracovnikID AND Z.DATUMOD >= @DatumOd AND Z.DATUMOD < DATEADD(day, 1, @DatumDo)
  AND (ISNULL(@SeznamUkonu, '') = '' OR ',' + @SeznamUkonu + ',' LIKE '%,' + CAST(U.ID AS varchar(12)) + ',%')
GROUP BY U.NAZEV, U.JEDNOTKA
ORDER BY 1
