-- params: @RozhodnutiID
-- The services of a contract as its printed document and care plan list them: name, frequency in words, price, unit, optional.
SELECT U.NAZEV AS NAZEV,
  Y.CETNOSTSLOVY AS CETNOST,
  Y.CENA AS CENA,
  U.JEDNOTKA AS JEDNOTKA,
  U.FAKULTATIVNI AS FAKULTATIVNI
FROM UKONY Y
  INNER JOIN UKON U ON U.ID = Y.UKON
WHERE Y.ROZHODNUTI = @RozhodnutiID
ORDER BY U.FAKULTATIVNI, U.NAZEV
