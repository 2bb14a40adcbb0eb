-- params: @DatumOd, @DatumDo
-- "Úkony podle zkratek" (rptUkonyPodleZkratek): the care (PECE, POCET <> 0) from @DatumOd through the day @DatumDo per service
-- abbreviation (UKON.ZKRATKA), district of the client (okrsek), service and price: pocet the count, celkem POCET × CENAUKONU.
SELECT U.ZKRATKA AS zkratka, U.NAZEV AS nazev, U.JEDNOTKA AS jednotka, O.NAZEV AS okrsek, PE.CENAUKONU AS cenaukonu,
  CAST(SUM(PE.POCET) AS money) AS pocet, CAST(SUM(PE.POCET * PE.CENAUKONU) AS money) AS celkem
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND PE.POCET <> 0
GROUP BY U.ZKRATKA, O.NAZEV, U.ID, U.NAZEV, U.JEDNOTKA, PE.CENAUKONU
ORDER BY U.ZKRATKA, O.NAZEV, U.NAZEV, PE.CENAUKONU
