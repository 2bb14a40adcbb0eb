-- params: @DatumOd, @DatumDo
-- "Úkony po okrscích" (rptUkonyPoOkrscich): the care (sum of PECE.POCET, "Počet v období") from @DatumOd through the day
-- @DatumDo per district of the client (OKRSEK) and service (UKON).
SELECT U.NAZEV AS UKON, O.NAZEV AS OKRSEK, CAST(SUM(PE.POCET) AS money) AS CELKEM
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND PE.POCET <> 0
GROUP BY O.NAZEV, U.ID, U.NAZEV
ORDER BY O.NAZEV, U.NAZEV
