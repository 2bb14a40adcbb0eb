-- params: @VizDoklad, @Datum, @temptable, @LEGENDA, @SkladID
-- Saves a receipt (frmPrijemka, typ 1): the lines the form left in POHYB_ (the table @temptable names; an item and a count
-- other than 0) become movements (POHYB) of the document, dated @Datum, into the store @SkladID (POHYB.KLIENT) from the
-- supplier @LEGENDA. An empty @VizDoklad makes a new document numbered P<n>/<year> (n the next number of the year's
-- receipts); otherwise the document @VizDoklad is replaced. Gives the document's number (CISLO).
DECLARE @Doklad varchar(10), @Rok int
SET @Rok = YEAR(@Datum)
IF ISNULL(@VizDoklad, '') = ''
  SET @Doklad = 'P' + CAST(ISNULL((SELECT MAX(PO.cislo) FROM POHYB PO WHERE PO.DOKLAD LIKE 'P%' AND PO.rok = @Rok), 0) + 1 AS varchar(6)) + '/' + CAST(@Rok AS varchar(4))
ELSE
  SET @Doklad = @VizDoklad
DELETE FROM POHYB WHERE DOKLAD = @Doklad
INSERT INTO POHYB (DATUM, DOKLAD, CENA, PUJCOVNE, POCET, ZBOZI, LEGENDA, KLIENT)
SELECT @Datum, @Doklad, T.CENA, T.PUJCOVNE, T.POCET, T.ZBOZI, @LEGENDA, @SkladID
FROM POHYB_ T
WHERE T.ZBOZI IS NOT NULL AND ISNULL(T.POCET, 0) <> 0
ORDER BY T.PrimaryKey
SELECT @Doklad AS CISLO
