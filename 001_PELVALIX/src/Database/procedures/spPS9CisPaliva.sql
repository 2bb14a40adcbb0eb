-- params:
-- The fuels register (TypAgendy.Paliva): every fuel (palivo) with the number of cars using it.
SELECT P.ID AS ID, P.NAZEV AS Palivo, (SELECT COUNT(*) FROM auto A WHERE A.PALIVO = P.ID) AS Auta
FROM palivo P
ORDER BY P.NAZEV
