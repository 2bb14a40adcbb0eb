-- params: @KlientID, @DatumOd, @DatumDo
-- The things the client @KlientID has lent on the loan receipt (rptStvrzenky2, loans): per item lent to him up to @DatumDo
-- (the client side, the positive lines, of the loans, documents Z… of POHYB) its code, name, rent, the count and the rent
-- of that count; @DatumOd is not used.
SELECT Z.KOD AS kod, Z.NAZEV AS nazev, CAST(MAX(PO.PUJCOVNE) AS money) AS pujcovne, CAST(SUM(PO.POCET) AS money) AS pocet,
  CAST(SUM(PO.POCET * ISNULL(PO.PUJCOVNE, 0)) AS money) AS celkem
FROM POHYB PO
  INNER JOIN ZBOZI Z ON Z.ID = PO.ZBOZI
WHERE PO.DOKLAD LIKE 'Z%' AND PO.POCET > 0 AND PO.KLIENT = @KlientID AND PO.DATUM < DATEADD(day, 1, @DatumDo)
GROUP BY Z.ID, Z.KOD, Z.NAZEV
ORDER BY Z.NAZEV
