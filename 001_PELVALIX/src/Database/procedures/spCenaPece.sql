-- params: @Rok
-- "Cena provedené péče" (rptCenaPeceRok): the price of the care (POCET × CENAUKONU) in each month of the year @Rok.
SELECT CAST(MONTH(PE.DATUM) AS varchar(2)) + '/' + CAST(YEAR(PE.DATUM) AS varchar(4)) AS MESIC,
  CAST(SUM(PE.POCET * PE.CENAUKONU) AS money) AS CELKEM
FROM PECE PE
WHERE YEAR(PE.DATUM) = @Rok
GROUP BY YEAR(PE.DATUM), MONTH(PE.DATUM)
ORDER BY MONTH(PE.DATUM)
