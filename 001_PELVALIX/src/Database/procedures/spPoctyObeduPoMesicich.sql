-- params: @Rok
-- Chart "Počty zajištěných obědů v roce": the meals (PECE of meal services, UKON.OBEDOVY) of the clients in each month of
-- the year @Rok; MESIC is month/year, CELKEM the sum of POCET.
SELECT CAST(MONTH(PE.DATUM) AS varchar(2)) + '/' + CAST(YEAR(PE.DATUM) AS varchar(4)) AS MESIC,
  CAST(SUM(PE.POCET) AS money) AS CELKEM
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
WHERE YEAR(PE.DATUM) = @Rok AND U.OBEDOVY = 1
GROUP BY MONTH(PE.DATUM), YEAR(PE.DATUM)
ORDER BY MONTH(PE.DATUM)
