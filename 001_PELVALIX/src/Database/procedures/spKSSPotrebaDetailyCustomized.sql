-- params: @potreba
-- All detailed needs of a need (frmKSSPotreba), in order.
SELECT D.ID AS ID, D.NAZEV AS NAZEV, D.CUSTOMIZED AS CUSTOMIZED
FROM KSSPOTREBADETAIL D
WHERE D.POTREBA = @potreba
ORDER BY D.PORADI
