-- params: @id
-- The full report's current services: those of the client's contract in force today (vwIntervalAktivni).
SELECT U.NAZEV AS NAZEV, Y.CETNOSTSLOVY AS CETNOSTSLOVY, Y.CENA AS CENA, U.JEDNOTKA AS JEDNOTKA
FROM UKONY Y
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN vwIntervalAktivni A ON A.ID = Y.ROZHODNUTI
WHERE A.KLIENT = @id
ORDER BY U.NAZEV
