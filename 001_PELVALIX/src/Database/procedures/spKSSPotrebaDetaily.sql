-- params: @potreba, @kss
-- The detailed needs of a need that the card @kss does not address yet (a new card item picks one of them), in order.
SELECT D.ID AS ID, D.NAZEV AS NAZEV, D.CUSTOMIZED AS CUSTOMIZED
FROM KSSPOTREBADETAIL D
WHERE D.POTREBA = @potreba
  AND NOT EXISTS (SELECT PL.ID FROM KSSPOLOZKY PL WHERE PL.KSS = @kss AND PL.KSSPOTREBADETAIL = D.ID)
ORDER BY D.PORADI
