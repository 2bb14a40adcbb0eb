-- params: @SkladID, @DatumOD, @DatumDo
-- The receipts register (TypAgendy.Prijemky): the receipts (documents P… of POHYB) dated from @DatumOD through the day
-- @DatumDo into the store @SkladID (POHYB.KLIENT; -100, the filter's "all stores", or empty: any), one row each: its first
-- movement's ID, number, date, supplier (LEGENDA), store, number of lines, total price (count × price) and the number and
-- year from the document's number.
SELECT MIN(PO.ID) AS ID, PO.DOKLAD AS Doklad, MIN(PO.DATUM) AS Datum, MAX(PO.LEGENDA) AS [Od koho], S.NAZEV AS Sklad,
  COUNT(*) AS [Počet položek], CAST(SUM(PO.POCET * ISNULL(PO.CENA, 0)) AS money) AS [Celková cena], MAX(PO.cislo) AS [Číslo], MAX(PO.rok) AS Rok
FROM POHYB PO
  LEFT JOIN SKLADY S ON S.ID = PO.KLIENT
WHERE PO.DOKLAD LIKE 'P%' AND PO.DATUM >= @DatumOD AND PO.DATUM < DATEADD(day, 1, @DatumDo)
  AND (ISNULL(@SkladID, -100) = -100 OR PO.KLIENT = @SkladID)
GROUP BY PO.DOKLAD, S.NAZEV
ORDER BY MAX(PO.rok), MAX(PO.cislo)
