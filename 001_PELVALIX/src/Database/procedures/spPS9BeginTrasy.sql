-- params:
-- The routes register (TypAgendy.Trasy): every route (TRASY).
SELECT T.ID AS ID,
  T.NAZEV AS [Název],
  T.ZKRATKA AS [Zkratka],
  T.SKUPINA AS [Skupina],
  T.VIKENDOVA AS [Víkendová?],
  T.POZNAMKA AS [Poznámka],
  T.BARVA AS [Barva]
FROM TRASY T
ORDER BY T.NAZEV
