-- params: @DatumOd, @DatumDo
-- "Úkony dle formy" (rptUkonyDleFormy): per client with care (PECE, POCET <> 0) from @DatumOd through the day @DatumDo, 1 where he
-- had a service of the form (UKON.FORMA 1 terénní, 2 ambulantní, 3 pobytová), else 0, so that the sums count the clients.
SELECT K.ID AS ID, K.PRAJM AS PRAJM,
  MAX(CASE WHEN U.FORMA = 1 THEN 1 ELSE 0 END) AS TERENNI,
  MAX(CASE WHEN U.FORMA = 2 THEN 1 ELSE 0 END) AS AMBULANTNI,
  MAX(CASE WHEN U.FORMA = 3 THEN 1 ELSE 0 END) AS POBYTOVA
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND PE.POCET <> 0
GROUP BY K.ID, K.PRAJM, K.PRIJMENI, K.JMENO
ORDER BY K.PRIJMENI, K.JMENO
