-- params: @Datum, @Klient
-- The stock-taking of the store @Klient on @Datum (rptInventura): per item its count in the store up to that day (receipts,
-- issues and the store's side of loans: the movements POHYB whose KLIENT is the store, loans their negative lines) under
-- KATEGORIE 'Na skladě', and the count lent out of the store and not back (the client side, the positive lines, of the
-- store's loans) under 'Zapůjčeno'; each with the item's code, name, unit, average receipt price and the value. Items with
-- nothing are left out.
SELECT D.KAT AS KATEGORIE, Z.KOD AS KOD, Z.NAZEV AS NAZEV, CAST(SUM(D.MNOZ) AS money) AS MNOZSTVI,
  (SELECT CAST(SUM(PR.CENA * PR.POCET) * 1.0 / NULLIF(SUM(PR.POCET), 0) AS money) FROM POHYB PR
    WHERE PR.ZBOZI = Z.ID AND PR.DOKLAD LIKE 'P%' AND PR.DATUM <= @Datum) AS PRUMCENA,
  CAST(SUM(D.MNOZ) * (SELECT SUM(PR.CENA * PR.POCET) * 1.0 / NULLIF(SUM(PR.POCET), 0) FROM POHYB PR
    WHERE PR.ZBOZI = Z.ID AND PR.DOKLAD LIKE 'P%' AND PR.DATUM <= @Datum) AS money) AS CELKCENA,
  Z.JEDNOTKA AS JEDNOTKA, CAST(NULL AS nvarchar(36)) AS PRAJM
FROM (SELECT 'Na skladě' AS KAT, 1 AS PORADI, PO.ZBOZI AS ZB, PO.POCET AS MNOZ
    FROM POHYB PO
    WHERE PO.KLIENT = @Klient AND PO.DATUM <= @Datum
      AND (PO.DOKLAD LIKE 'P%' OR PO.DOKLAD LIKE 'V%' OR (PO.DOKLAD LIKE 'Z%' AND PO.POCET < 0))
  UNION ALL
  SELECT 'Zapůjčeno', 2, PP.ZBOZI, PP.POCET
    FROM POHYB PP
    WHERE PP.DOKLAD LIKE 'Z%' AND PP.POCET > 0 AND PP.DATUM <= @Datum
      AND EXISTS (SELECT PN.ID FROM POHYB PN WHERE PN.DOKLAD = PP.DOKLAD AND PN.POCET < 0 AND PN.KLIENT = @Klient)) D
  INNER JOIN ZBOZI Z ON Z.ID = D.ZB
GROUP BY D.PORADI, D.KAT, Z.ID, Z.KOD, Z.NAZEV, Z.JEDNOTKA
HAVING SUM(D.MNOZ) <> 0
ORDER BY D.PORADI, Z.NAZEV
