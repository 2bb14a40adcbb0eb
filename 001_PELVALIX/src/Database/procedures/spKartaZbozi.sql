-- params: @DatumOd, @DatumDo, @Zbozi, @Klient
-- The goods card (rptKartaZbozi): the movements of the item @Zbozi in the store @Klient dated from @DatumOd through the day
-- @DatumDo (receipts, issues and the store's side of loans, their negative lines): date, document, the operation (Příjem,
-- Výdej, Zápůjčka), the item's unit, the count in or out of the store (negative out), the price, the number from the
-- document's number, the description (LEGENDA) and the other party (the supplier or customer of a receipt or issue, the
-- client of a loan).
SELECT PO.DATUM AS DATUM, PO.DOKLAD AS DOKLAD,
  CASE WHEN PO.DOKLAD LIKE 'P%' THEN 'Příjem' WHEN PO.DOKLAD LIKE 'V%' THEN 'Výdej' ELSE 'Zápůjčka' END AS OPERACE,
  CAST('' AS varchar(1)) AS BLBOST, Z.JEDNOTKA AS JEDNOTKA, PO.POCET AS POCET, PO.CENA AS CENA, PO.cislo AS CISLO,
  CASE WHEN PO.DOKLAD LIKE 'Z%' THEN (SELECT MAX(PN.LEGENDA) FROM POHYB PN WHERE PN.DOKLAD = PO.DOKLAD AND PN.POCET < 0) ELSE PO.LEGENDA END AS POPIS,
  CASE WHEN PO.DOKLAD LIKE 'Z%' THEN (SELECT MAX(K.PRAJM) FROM POHYB PK INNER JOIN KLIENT K ON K.ID = PK.KLIENT
      WHERE PK.DOKLAD = PO.DOKLAD AND PK.POCET > 0)
    ELSE PO.LEGENDA END AS PROTISTRANA
FROM POHYB PO
  INNER JOIN ZBOZI Z ON Z.ID = PO.ZBOZI
WHERE PO.ZBOZI = @Zbozi AND PO.KLIENT = @Klient AND PO.DATUM >= @DatumOd AND PO.DATUM < DATEADD(day, 1, @DatumDo)
  AND (PO.DOKLAD LIKE 'P%' OR PO.DOKLAD LIKE 'V%' OR (PO.DOKLAD LIKE 'Z%' AND PO.POCET < 0))
ORDER BY PO.DATUM, PO.ID
