-- params:
-- The pensions register (TypAgendy.Duchody): every kind of pension (DUCHOD).
SELECT D.ID AS ID,
  D.NAZEV AS [Název]
FROM DUCHOD D
ORDER BY D.NAZEV
