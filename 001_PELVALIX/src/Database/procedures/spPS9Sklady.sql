-- params:
-- The stores register (TypAgendy.Sklady): every store (SKLADY) with the number of its receipts (documents P…) and issues
-- (V…) and the value of its stock: per item the count in the store (receipts, issues and the loans out of it and back to
-- it: the movements, POHYB, whose KLIENT is the store, loans only on the store's side, their negative lines) times the
-- item's average receipt price.
SELECT S.ID AS ID, S.NAZEV AS [Název],
  (SELECT COUNT(DISTINCT PO.DOKLAD) FROM POHYB PO WHERE PO.KLIENT = S.ID AND PO.DOKLAD LIKE 'P%') AS [Vytvořených příjemek],
  (SELECT COUNT(DISTINCT PO.DOKLAD) FROM POHYB PO WHERE PO.KLIENT = S.ID AND PO.DOKLAD LIKE 'V%') AS [Vytvořených výdejek],
  (SELECT CAST(ISNULL(SUM(M.STAV * M.PRUMER), 0) AS money)
    FROM (SELECT PO.ZBOZI AS ZB, SUM(PO.POCET) AS STAV,
        (SELECT SUM(PR.CENA * PR.POCET) * 1.0 / NULLIF(SUM(PR.POCET), 0) FROM POHYB PR WHERE PR.ZBOZI = PO.ZBOZI AND PR.DOKLAD LIKE 'P%') AS PRUMER
      FROM POHYB PO
      WHERE PO.KLIENT = S.ID AND (PO.DOKLAD LIKE 'P%' OR PO.DOKLAD LIKE 'V%' OR (PO.DOKLAD LIKE 'Z%' AND PO.POCET < 0))
      GROUP BY PO.ZBOZI) M) AS [Hodnota (Kč)]
FROM SKLADY S
ORDER BY S.NAZEV
