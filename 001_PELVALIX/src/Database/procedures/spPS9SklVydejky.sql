-- params: @SkladID, @DatumOD, @DatumDo
-- The issues register (TypAgendy.Vydejky): the issues (documents V… of POHYB) dated from @DatumOD through the day @DatumDo
-- out of the store @SkladID (POHYB.KLIENT; -100, the filter's "all stores", or empty: any), one row each: its first
-- movement's ID, number, date, customer (LEGENDA), store, number of lines, total price (count issued × price) and the
-- number and year from the document's number.
SELECT MIN(PO.ID) AS ID, PO.DOKLAD AS Doklad, MIN(PO.DATUM) AS Datum, MAX(PO.LEGENDA) AS Komu, S.NAZEV AS Sklad,
  COUNT(*) AS [Počet položek], CAST(SUM(-PO.POCET * ISNULL(PO.CENA, 0)) AS money) AS [Celková cena], MAX(PO.cislo) AS [Číslo], MAX(PO.rok) AS Rok
FROM POHYB PO
  LEFT JOIN SKLADY S ON S.ID = PO.KLIENT
WHERE PO.DOKLAD LIKE 'V%' AND PO.DATUM >= @DatumOD AND PO.DATUM < DATEADD(day, 1, @DatumDo)
  AND (ISNULL(@SkladID, -100) = -100 OR PO.KLIENT = @SkladID)
GROUP BY PO.DOKLAD, S.NAZEV
ORDER BY MAX(PO.rok), MAX(PO.cislo)
