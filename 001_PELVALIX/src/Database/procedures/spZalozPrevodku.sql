-- params: @VizDoklad, @SkladFrom, @SkladTo, @Datum, @temptable, @legenda
-- Saves a loan (frmPrevodka): each line the form left in POHYB_ (the table @temptable names; an item and a count other than
-- 0) becomes two movements (POHYB) of the document, dated @Datum: the count out of @SkladFrom (negative, with the
-- description @legenda) and into @SkladTo (positive, with the line's rent, else the item's), both valued at the item's
-- average receipt price up to @Datum. A loan passes the store first and the client second (the form reads the client from
-- the positive lines, the store and the description from the negative ones); a return passes them the other way round. An
-- empty @VizDoklad makes a new document numbered Z<n>/<year> (n the next number of the year's loans); otherwise the
-- document @VizDoklad is replaced.
DECLARE @Doklad varchar(10), @Rok int
SET @Rok = YEAR(@Datum)
IF ISNULL(@VizDoklad, '') = ''
  SET @Doklad = 'Z' + CAST(ISNULL((SELECT MAX(PO.cislo) FROM POHYB PO WHERE PO.DOKLAD LIKE 'Z%' AND PO.rok = @Rok), 0) + 1 AS varchar(6)) + '/' + CAST(@Rok AS varchar(4))
ELSE
  SET @Doklad = @VizDoklad
DELETE FROM POHYB WHERE DOKLAD = @Doklad
INSERT INTO POHYB (DATUM, DOKLAD, CENA, PUJCOVNE, POCET, ZBOZI, LEGENDA, KLIENT)
SELECT @Datum, @Doklad,
  (SELECT CAST(SUM(PR.CENA * PR.POCET) * 1.0 / NULLIF(SUM(PR.POCET), 0) AS money) FROM POHYB PR
    WHERE PR.ZBOZI = T.ZBOZI AND PR.DOKLAD LIKE 'P%' AND PR.DATUM <= @Datum),
  NULL, -T.POCET, T.ZBOZI, @legenda, @SkladFrom
FROM POHYB_ T
WHERE T.ZBOZI IS NOT NULL AND ISNULL(T.POCET, 0) <> 0
ORDER BY T.PrimaryKey
INSERT INTO POHYB (DATUM, DOKLAD, CENA, PUJCOVNE, POCET, ZBOZI, LEGENDA, KLIENT)
SELECT @Datum, @Doklad,
  (SELECT CAST(SUM(PR.CENA * PR.POCET) * 1.0 / NULLIF(SUM(PR.POCET), 0) AS money) FROM POHYB PR
    WHERE PR.ZBOZI = T.ZBOZI AND PR.DOKLAD LIKE 'P%' AND PR.DATUM <= @Datum),
  ISNULL(T.PUJCOVNE, Z.PUJCOVNE), T.POCET, T.ZBOZI, NULL, @SkladTo
FROM POHYB_ T
  INNER JOIN ZBOZI Z ON Z.ID = T.ZBOZI
WHERE ISNULL(T.POCET, 0) <> 0
ORDER BY T.PrimaryKey
