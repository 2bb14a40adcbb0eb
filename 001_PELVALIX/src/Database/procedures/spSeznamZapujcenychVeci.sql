-- params: @Datum
-- The things lent out on @Datum (rptSeznamPujceneho): per client and item the count lent and not returned up to that day
-- (the client side, the positive lines, of the loans, documents Z… of POHYB), with the item's code, name and unit, its
-- average receipt price and the value, and the rent of that count (count × the loans' rent); the client as name and
-- address.
SELECT Z.KOD AS KOD, Z.NAZEV AS NAZEV, CAST(SUM(PO.POCET) AS money) AS MNOZSTVI,
  (SELECT CAST(SUM(PR.CENA * PR.POCET) * 1.0 / NULLIF(SUM(PR.POCET), 0) AS money) FROM POHYB PR
    WHERE PR.ZBOZI = Z.ID AND PR.DOKLAD LIKE 'P%' AND PR.DATUM <= @Datum) AS PRUMCENA,
  CAST(SUM(PO.POCET) * (SELECT SUM(PR.CENA * PR.POCET) * 1.0 / NULLIF(SUM(PR.POCET), 0) FROM POHYB PR
    WHERE PR.ZBOZI = Z.ID AND PR.DOKLAD LIKE 'P%' AND PR.DATUM <= @Datum) AS money) AS CELKCENA,
  Z.JEDNOTKA AS JEDNOTKA, K.PRAJM + ISNULL(', ' + K.ULICE, '') + ISNULL(', ' + K.MESTO, '') AS PRAJM,
  CAST(SUM(PO.POCET * ISNULL(PO.PUJCOVNE, 0)) AS money) AS PUJCOVNE_CELKEM
FROM POHYB PO
  INNER JOIN ZBOZI Z ON Z.ID = PO.ZBOZI
  INNER JOIN KLIENT K ON K.ID = PO.KLIENT
WHERE PO.DOKLAD LIKE 'Z%' AND PO.POCET > 0 AND PO.DATUM <= @Datum
GROUP BY K.ID, K.PRAJM, K.ULICE, K.MESTO, K.PRIJMENI, K.JMENO, Z.ID, Z.KOD, Z.NAZEV, Z.JEDNOTKA
HAVING SUM(PO.POCET) <> 0
ORDER BY K.PRIJMENI, K.JMENO, Z.NAZEV
