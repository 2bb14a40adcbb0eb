-- params: @VizDoklad, @Datum, @temptable, @LEGENDA, @SkladID
-- Saves an issue (frmPrijemka, typ -1): the lines the form left in POHYB_ (the table @temptable names; an item and a count
-- other than 0) become movements (POHYB) of the document, dated @Datum, out of the store @SkladID (POHYB.KLIENT; the count
-- stored negative, as the form shows it multiplied by -1) to the customer @LEGENDA, valued at the item's average receipt
-- price up to @Datum. An empty @VizDoklad makes a new document numbered V<n>/<year> (n the next number of the year's
-- issues); otherwise the document @VizDoklad is replaced. Gives the document's number (CISLO).
DECLARE @Doklad varchar(10), @Rok int
SET @Rok = YEAR(@Datum)
IF ISNULL(@VizDoklad, '') = ''
  SET @Doklad = 'V' + CAST(ISNULL((SELECT MAX(PO.cislo) FROM POHYB PO WHERE PO.DOKLAD LIKE 'V%' AND PO.rok = @Rok), 0) + 1 AS varchar(6)) + '/' + CAST(@Rok AS varchar(4))
ELSE
  SET @Doklad = @VizDoklad
DELETE FROM POHYB WHERE DOKLAD = @Doklad
INSERT INTO POHYB (DATUM, DOKLAD, CENA, PUJCOVNE, POCET, ZBOZI, LEGENDA, KLIENT)
SELECT @Datum, @Doklad,
  (SELECT CAST(SUM(PR.CENA * PR.POCET) * 1.0 / NULLIF(SUM(PR.POCET), 0) AS money) FROM POHYB PR
    WHERE PR.ZBOZI = T.ZBOZI AND PR.DOKLAD LIKE 'P%' AND PR.DATUM <= @Datum),
  T.PUJCOVNE, -T.POCET, T.ZBOZI, @LEGENDA, @SkladID
FROM POHYB_ T
WHERE T.ZBOZI IS NOT NULL AND ISNULL(T.POCET, 0) <> 0
ORDER BY T.PrimaryKey
SELECT @Doklad AS CISLO
