-- params:
-- The task groups register (TypAgendy.SkupinyUkonu): every group (skupinaukonu) with the count of its tasks (UKON.SKUPINAUKONU) and
-- the care recorded for them (PECE through the contract's task UKONY): total count and price (POCET x CENAUKONU), and the price of
-- this year's and last year's care.
SELECT S.ID AS ID,
  S.NAZEV AS [Název],
  (SELECT COUNT(*) FROM UKON U WHERE U.SKUPINAUKONU = S.ID) AS [Úkonů],
  (SELECT ISNULL(SUM(P.POCET), 0) FROM PECE P INNER JOIN UKONY Y ON Y.ID = P.UKONY INNER JOIN UKON U ON U.ID = Y.UKON
    WHERE U.SKUPINAUKONU = S.ID) AS [Celk. četnost péče],
  (SELECT ISNULL(SUM(P.POCET * P.CENAUKONU), 0) FROM PECE P INNER JOIN UKONY Y ON Y.ID = P.UKONY INNER JOIN UKON U ON U.ID = Y.UKON
    WHERE U.SKUPINAUKONU = S.ID) AS [Celk. cena péče],
  (SELECT ISNULL(SUM(P.POCET * P.CENAUKONU), 0) FROM PECE P INNER JOIN UKONY Y ON Y.ID = P.UKONY INNER JOIN UKON U ON U.ID = Y.UKON
    WHERE U.SKUPINAUKONU = S.ID AND YEAR(P.DATUM) = YEAR(GETDATE())) AS [Letošní cena péče],
  (SELECT ISNULL(SUM(P.POCET * P.CENAUKONU), 0) FROM PECE P INNER JOIN UKONY Y ON Y.ID = P.UKONY INNER JOIN UKON U ON U.ID = Y.UKON
    WHERE U.SKUPINAUKONU = S.ID AND YEAR(P.DATUM) = YEAR(GETDATE()) - 1) AS [Loňská cena péče]
FROM skupinaukonu S
ORDER BY S.NAZEV
