-- params:
-- The cash desks (DRUHpokladny; code list TypAgendy.Pokladny and the cash-desk choice): each desk with the count of its
-- entries (POKLADNA) and its balance, the sum of its payments (SLOUPEC > 0) as modul.StavPokladny counts it.
SELECT D.ID AS ID, D.NAZEV AS [Název],
  (SELECT COUNT(*) FROM POKLADNA P WHERE P.DRUHPOKLADNY = D.ID) AS [Záznamů],
  (SELECT CAST(ISNULL(SUM(P.CASTKA), 0) AS money) FROM POKLADNA P WHERE P.DRUHPOKLADNY = D.ID AND P.SLOUPEC > 0) AS [Stav pokladny]
FROM DRUHpokladny D
ORDER BY D.NAZEV
