-- params:
-- The store items register (TypAgendy.PolozkySkladu): every item (ZBOZI) with its count in the stores (receipts less issues
-- and loans out: the movements POHYB of receipts P…, issues V… and the negative, store-side lines of loans Z…), its average
-- receipt price and the value of that count, its default price and rent, and the number of receipts, issues and loans it is
-- on.
SELECT Z.ID AS ID, Z.KOD AS [Kód], Z.NAZEV AS [Název],
  CAST(ISNULL((SELECT SUM(PO.POCET) FROM POHYB PO WHERE PO.ZBOZI = Z.ID
    AND (PO.DOKLAD LIKE 'P%' OR PO.DOKLAD LIKE 'V%' OR (PO.DOKLAD LIKE 'Z%' AND PO.POCET < 0))), 0) AS money) AS [Počet],
  Z.JEDNOTKA AS Jednotka,
  (SELECT CAST(SUM(PR.CENA * PR.POCET) * 1.0 / NULLIF(SUM(PR.POCET), 0) AS money) FROM POHYB PR WHERE PR.ZBOZI = Z.ID AND PR.DOKLAD LIKE 'P%') AS [Průměrná cena],
  CAST(ISNULL((SELECT SUM(PO.POCET) FROM POHYB PO WHERE PO.ZBOZI = Z.ID
    AND (PO.DOKLAD LIKE 'P%' OR PO.DOKLAD LIKE 'V%' OR (PO.DOKLAD LIKE 'Z%' AND PO.POCET < 0))), 0)
    * (SELECT SUM(PR.CENA * PR.POCET) * 1.0 / NULLIF(SUM(PR.POCET), 0) FROM POHYB PR WHERE PR.ZBOZI = Z.ID AND PR.DOKLAD LIKE 'P%') AS money) AS Hodnota,
  Z.CENA AS [Výchozí cena], Z.PUJCOVNE AS [Půjčovné],
  (SELECT COUNT(DISTINCT PO.DOKLAD) FROM POHYB PO WHERE PO.ZBOZI = Z.ID AND PO.DOKLAD LIKE 'P%') AS [Příjemky],
  (SELECT COUNT(DISTINCT PO.DOKLAD) FROM POHYB PO WHERE PO.ZBOZI = Z.ID AND PO.DOKLAD LIKE 'V%') AS [Výdejky],
  (SELECT COUNT(DISTINCT PO.DOKLAD) FROM POHYB PO WHERE PO.ZBOZI = Z.ID AND PO.DOKLAD LIKE 'Z%') AS [Zápujčky]
FROM ZBOZI Z
ORDER BY Z.NAZEV
