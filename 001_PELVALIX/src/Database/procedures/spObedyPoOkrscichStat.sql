-- params: @DatumOd, @DatumDo
-- "Obědy po okrscích" (rptObedyPoOkrscich): the clients' meals (PECE of meal services, UKON.OBEDOVY; the sum of POCET) from
-- @DatumOd through the day @DatumDo per district (OKRSEK) of the client.
SELECT O.NAZEV AS NAZEV, CAST(SUM(PE.POCET) AS money) AS POCET
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND U.OBEDOVY = 1
GROUP BY O.NAZEV
ORDER BY O.NAZEV
