-- params:
-- The salaries register (TypAgendy.PlatyPracovniku): every row of the salary table (PLATY), one step (years of practice from-to)
-- with the salary of each of the 12 classes.
SELECT P.ID AS ID,
  P.PRAXEOD AS [Praxe od],
  P.PRAXEDO AS [Praxe do],
  P.STUPEN AS [Stupeň],
  P.TRIDA1 AS [Třída 1],
  P.TRIDA2 AS [Třída 2],
  P.TRIDA3 AS [Třída 3],
  P.TRIDA4 AS [Třída 4],
  P.TRIDA5 AS [Třída 5],
  P.TRIDA6 AS [Třída 6],
  P.TRIDA7 AS [Třída 7],
  P.TRIDA8 AS [Třída 8],
  P.TRIDA9 AS [Třída 9],
  P.TRIDA10 AS [Třída 10],
  P.TRIDA11 AS [Třída 11],
  P.TRIDA12 AS [Třída 12]
FROM PLATY P
ORDER BY P.STUPEN, P.PRAXEOD
