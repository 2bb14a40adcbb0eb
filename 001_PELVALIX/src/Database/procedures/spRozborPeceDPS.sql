-- params: @DatumOd, @DatumDo, @Okrsek
-- Care analysis by workplace (rptRozporPece2, "Okrsek a DPS"): the care (PECE, POCET <> 0) from @DatumOd through the day
-- @DatumDo per the client's workplace (DPS: PRACOVISTE of KLIENT.DPS), unit, service and price: POCET the count, CELKEM
-- POCET × CENAUKONU. @Okrsek the ID of the client's district, 0 any.
SELECT ISNULL(P.NAZEV, '(bez pracoviště)') AS DPS, U.JEDNOTKA AS JEDNOTKA, U.NAZEV AS NAZEV, PE.CENAUKONU AS CENAUKONU,
  CAST(SUM(PE.POCET) AS money) AS POCET,
  CAST(SUM(PE.POCET * PE.CENAUKONU) AS money) AS CELKEM
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  LEFT JOIN PRACOVISTE P ON P.ID = K.DPS
WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND PE.POCET <> 0
  AND (ISNULL(@Okrsek, 0) = 0 OR K.OKRSEK = @Okrsek)
GROUP BY P.NAZEV, U.JEDNOTKA, U.NAZEV, PE.CENAUKONU
ORDER BY P.NAZEV, U.JEDNOTKA, U.NAZEV, PE.CENAUKONU
