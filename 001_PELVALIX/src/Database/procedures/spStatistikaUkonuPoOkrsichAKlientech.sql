-- params: @DatumOd, @DatumDo, @Okrsek
-- "Provedené úkony v období" by district and client (rptUkonyPoKlientech): the care (PECE, POCET <> 0) from @DatumOd through the
-- day @DatumDo per service (nazev, with its unit) and client and price: POCET the count, CELKEM POCET × CENAUKONU. @Okrsek the
-- ID of the client's district, 0 any.
SELECT U.NAZEV AS nazev, U.JEDNOTKA AS JEDNOTKA, K.PRAJM AS PRAJM, PE.CENAUKONU AS CENAUKONU,
  CAST(SUM(PE.POCET) AS money) AS POCET, CAST(SUM(PE.POCET * PE.CENAUKONU) AS money) AS CELKEM
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND PE.POCET <> 0
  AND (ISNULL(@Okrsek, 0) = 0 OR K.OKRSEK = @Okrsek)
GROUP BY U.ID, U.NAZEV, U.JEDNOTKA, K.ID, K.PRAJM, K.PRIJMENI, K.JMENO, PE.CENAUKONU
ORDER BY U.NAZEV, K.PRIJMENI, K.JMENO
