-- params: @DatumOd, @DatumDo
-- "Úkony po obcích" (rptUkonyPoObcich): the care (sum of PECE.POCET) from @DatumOd through the day @DatumDo per municipal office
-- of the client (DONATOR; '?? nezadaná obec' without one) and service (UKON, with its unit).
SELECT ISNULL(D.NAZEV, '?? nezadaná obec') AS DONATOR, U.NAZEV AS UKON, U.JEDNOTKA AS JEDNOTKA, CAST(SUM(PE.POCET) AS money) AS POCET
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  LEFT JOIN DONATOR D ON D.ID = K.DONATOR
WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND PE.POCET <> 0
GROUP BY D.NAZEV, U.ID, U.NAZEV, U.JEDNOTKA
ORDER BY D.NAZEV, U.NAZEV
