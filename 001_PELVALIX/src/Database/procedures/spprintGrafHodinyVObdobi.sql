-- params: @Datumod, @DatumDo
-- Chart "Počty hodin po měsících" (rptHodinyNalezato): the hours of care from @Datumod through the day @DatumDo per month,
-- POCET × the time of the contract's service (UKONY.CAS, else the service's UKON.CAS, in minutes) / 60, in total and split
-- into basic and optional (UKON.FAKULTATIVNI) services.
SELECT CAST(MONTH(PE.DATUM) AS varchar(2)) + '/' + CAST(YEAR(PE.DATUM) AS varchar(4)) AS mesic,
  YEAR(PE.DATUM) AS rok,
  MONTH(PE.DATUM) AS mesiccislem,
  CAST(SUM(PE.POCET * ISNULL(Y.CAS, U.CAS)) / 60.0 AS money) AS celkem,
  CAST(SUM(CASE WHEN U.FAKULTATIVNI = 0 THEN PE.POCET * ISNULL(Y.CAS, U.CAS) ELSE 0 END) / 60.0 AS money) AS zakladni,
  CAST(SUM(CASE WHEN U.FAKULTATIVNI = 1 THEN PE.POCET * ISNULL(Y.CAS, U.CAS) ELSE 0 END) / 60.0 AS money) AS fakultativni
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
WHERE PE.DATUM >= @Datumod AND PE.DATUM < DATEADD(day, 1, @DatumDo)
GROUP BY YEAR(PE.DATUM), MONTH(PE.DATUM)
ORDER BY YEAR(PE.DATUM), MONTH(PE.DATUM)
