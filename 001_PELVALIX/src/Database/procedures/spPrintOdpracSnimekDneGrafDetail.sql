-- params: @Datum, @pracovnik
-- The lines under a worker's day chart (rptSnimekDneGraf): the care he recorded (PECE.PECOVATELKA) on the day @Datum, each
-- with the client, service, count, price, total and hours (as spPrintOdpracSnimekDneGraf counts them).
SELECT K.PRAJM AS KLIENT, U.NAZEV AS NAZEV, U.JEDNOTKA AS JEDNOTKA, PE.DATUM AS DATUMOD, PE.POCET AS POCET, PE.CENAUKONU AS CENAUKONU,
  CAST(PE.POCET * ISNULL(PE.CENAUKONU, 0) AS money) AS CELKEM,
  CAST(CASE WHEN U.JEDNOTKA LIKE 'hod%' THEN PE.POCET ELSE PE.POCET * ISNULL(Y.CAS, ISNULL(U.CAS, 0)) / 60.0 END AS decimal(15, 8)) AS HODIN
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  INNER JOIN UKON U ON U.ID = Y.UKON
WHERE PE.PECOVATELKA = @pracovnik AND PE.DATUM >= DATEADD(day, DATEDIFF(day, 0, @Datum), 0) AND PE.DATUM < DATEADD(day, DATEDIFF(day, 0, @Datum) + 1, 0)
ORDER BY PE.DATUM, K.PRAJM
