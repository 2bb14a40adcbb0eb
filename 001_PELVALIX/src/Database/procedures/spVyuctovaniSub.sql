-- params: @Klient, @DatumOd, @DatumDo
-- The statement of account under a client's settlement (rptVyuctovani): his charges (STATUS 'Předpis': Předpis-úkony -2,
-- Předpis-obědy -1) and payments (STATUS 'Úhrada': Klient-úkony 2, Klient-obědy 1 and their refunds 5 and 4) in the cash
-- book (POKLADNA) dated from @DatumOd through the day @DatumDo, with the month each is for (NAZA, MM/yyyy) and what it is
-- (LEGENDA).
SELECT X.STATUS, X.DATUM, X.NAZA, X.XCASTKA, X.LEGENDA
FROM (SELECT CAST(CASE WHEN P.SLOUPEC < 0 THEN 'Předpis' ELSE 'Úhrada' END AS varchar(10)) AS STATUS, P.DATUM AS DATUM,
    CAST(RIGHT('0' + CAST(MONTH(P.OBDOBI) AS varchar(2)), 2) + '/' + CAST(YEAR(P.OBDOBI) AS varchar(4)) AS varchar(39)) AS NAZA,
    P.CASTKA AS XCASTKA,
    CAST(CASE P.SLOUPEC WHEN -2 THEN 'úkony' WHEN 2 THEN 'úkony' WHEN -1 THEN 'obědy' WHEN 1 THEN 'obědy' WHEN 5 THEN 'úkony-vratka'
      WHEN 4 THEN 'obědy-vratka' END AS varchar(12)) AS LEGENDA,
    CASE WHEN P.SLOUPEC < 0 THEN 0 ELSE 1 END AS PORADI, P.ID AS ID
  FROM POKLADNA P
  WHERE P.STRAVNIK = @Klient AND P.SLOUPEC IN (-2, -1, 1, 2, 4, 5) AND P.DATUM >= @DatumOd AND P.DATUM < DATEADD(day, 1, @DatumDo)) X
ORDER BY X.PORADI, X.DATUM, X.ID
