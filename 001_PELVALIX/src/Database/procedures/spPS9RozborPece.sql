-- params: @DatumOd, @DatumDo, @Okrsek, @Donator
-- Care analysis for a period (rptRozborPeceObdobi): the care (PECE, POCET <> 0) from @DatumOd through the day @DatumDo per
-- service and price (basic / optional, unit, name, CENAUKONU): POCET the count, CELKEM POCET × CENAUKONU, NAVSTEV the visits
-- (care records), KLIENTU the clients. @Okrsek the name of the client's district, @Donator of his municipal office (empty: any).
SELECT U.FAKULTATIVNI AS FAKULTATIVNI, U.JEDNOTKA AS JEDNOTKA, U.NAZEV AS NAZEV, PE.CENAUKONU AS CENAUKONU,
  CAST(SUM(PE.POCET) AS money) AS POCET,
  CAST(SUM(PE.POCET * PE.CENAUKONU) AS money) AS CELKEM,
  COUNT(*) AS NAVSTEV,
  COUNT(DISTINCT K.ID) AS KLIENTU
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  LEFT JOIN DONATOR D ON D.ID = K.DONATOR
WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND PE.POCET <> 0
  AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV = @Okrsek)
  AND (ISNULL(@Donator, '') = '' OR D.NAZEV = @Donator)
GROUP BY U.FAKULTATIVNI, U.JEDNOTKA, U.NAZEV, PE.CENAUKONU
ORDER BY U.FAKULTATIVNI, U.JEDNOTKA, U.NAZEV, PE.CENAUKONU
