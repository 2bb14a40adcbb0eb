-- params: @DatumOd, @DatumDo, @testCena
-- The clients over 80 hours (frmPece80Hodin; the payment registers' Je80HodinKlient): per client (ID) the hours of care recorded
-- from @DatumOd through the day of @DatumDo (its last day or its last second) in the services counted in hours (unit containing
-- "hod") that are not optional, as the care register's "Celk. hodin" counts them (spPS9BeginPece2014AddOn, red over 80), when
-- they are over 80. OK is 1 when none of that care with a count is priced over @testCena (the month's hourly limit over 80 hours).
SELECT K.ID AS ID, K.PRAJM AS PRAJM, K.ULICE AS ADRESA, CAST(H.HODIN AS money) AS HODIN,
  CAST(CASE WHEN H.NADLIMIT = 0 THEN 1 ELSE 0 END AS bit) AS OK
FROM (SELECT R.KLIENT AS KLIENT, SUM(PE.POCET) AS HODIN,
    SUM(CASE WHEN PE.POCET > 0 AND PE.CENAUKONU > @testCena THEN 1 ELSE 0 END) AS NADLIMIT
  FROM PECE PE
    INNER JOIN UKONY Y ON Y.ID = PE.UKONY
    INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
    INNER JOIN UKON U ON U.ID = Y.UKON
  WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, DATEDIFF(day, 0, @DatumDo) + 1, 0)
    AND U.JEDNOTKA LIKE '%hod%' AND U.FAKULTATIVNI = 0
  GROUP BY R.KLIENT
  HAVING SUM(PE.POCET) > 80) H
  INNER JOIN KLIENT K ON K.ID = H.KLIENT
ORDER BY K.PRIJMENI, K.JMENO
