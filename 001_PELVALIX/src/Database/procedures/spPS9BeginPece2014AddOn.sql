-- params: @DatumOd, @DatumDo
-- The care register's "Celk. hodin" column: per client (ID), the hours of care recorded from @DatumOd through the day @DatumDo
-- (PECE.POCET) in the services counted in hours (unit containing "hod") that are not optional (FAKULTATIVNI).
SELECT R.KLIENT AS ID,
  CAST(SUM(PE.POCET) AS money) AS HODIN
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN UKON U ON U.ID = Y.UKON
WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo)
  AND U.JEDNOTKA LIKE '%hod%' AND U.FAKULTATIVNI = 0
GROUP BY R.KLIENT
