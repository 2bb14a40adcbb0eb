-- params: @Klient, @DatumOd, @DatumDo, @Razeni, @Filtr, @Druhpokladny
-- The cash book (TypAgendy.Pokladna_VsichniKlienti and its print): the entries of POKLADNA dated from @DatumOd through the
-- day @DatumDo, each with its operation in words (POPIS, the SLOUPEC as modul.NazevSloupce names it) and the person it
-- concerns: a client (SLOUPEC -2, -1, 1, 2, 4, 5), a worker (-3, 3, 6) or an outside diner (10), with his number and his
-- route. @Klient a person's ID (0 or empty: all); @Filtr 0 the payments (SLOUPEC > 0), 1 the charges (SLOUPEC < 0), 2 all;
-- @Druhpokladny a prefix of the cash desk's name (empty: all); @Razeni the order of the register's combo: 0 (and -1) date
-- and name, 1 as entered, 2 name, 3 amount and name, 4 amount and date, 5 date and amount.
SELECT X.CASTKA, X.DATUM, X.OBDOBI, X.POZNAMKA, X.SLOUPEC, X.POPIS, X.STRAVNIK, X.ID, X.PRAJM, X.OSCIS, X.TRASA
FROM (SELECT P.CASTKA AS CASTKA, P.DATUM AS DATUM, P.OBDOBI AS OBDOBI, P.POZNAMKA AS POZNAMKA, P.SLOUPEC AS SLOUPEC,
    CAST(CASE P.SLOUPEC WHEN -1 THEN 'Předpis-obědy' WHEN -2 THEN 'Předpis-úkony' WHEN -3 THEN 'Předpis-pracovník' WHEN 1 THEN 'Klient-obědy'
      WHEN 2 THEN 'Klient-úkony' WHEN 3 THEN 'Pracovník-obědy' WHEN 4 THEN 'Klient-obědy-vratka' WHEN 5 THEN 'Klient-úkony-vratka'
      WHEN 6 THEN 'Pracovník-vratka' WHEN 7 THEN 'Odvod-banka apod.' WHEN 8 THEN 'Jiný příjem' WHEN 9 THEN 'Jiný výdej'
      WHEN 10 THEN 'Cizí strávník-obědy' ELSE '' END AS varchar(50)) AS POPIS,
    P.STRAVNIK AS STRAVNIK, P.ID AS ID,
    CAST(CASE WHEN P.SLOUPEC IN (-3, 3, 6) THEN PR.PRAJM WHEN P.SLOUPEC = 10 THEN C.PRAJM WHEN P.SLOUPEC IN (-2, -1, 1, 2, 4, 5) THEN K.PRAJM END AS nvarchar(101)) AS PRAJM,
    CASE WHEN P.SLOUPEC IN (-3, 3, 6) THEN PR.OSCIS WHEN P.SLOUPEC = 10 THEN C.OSCIS WHEN P.SLOUPEC IN (-2, -1, 1, 2, 4, 5) THEN K.OSCIS END AS OSCIS,
    CAST(CASE WHEN P.SLOUPEC IN (-3, 3, 6) THEN TP.NAZEV WHEN P.SLOUPEC = 10 THEN TC.NAZEV WHEN P.SLOUPEC IN (-2, -1, 1, 2, 4, 5) THEN TK.NAZEV END AS nvarchar(30)) AS TRASA
  FROM POKLADNA P
    LEFT JOIN DRUHpokladny DP ON DP.ID = P.DRUHPOKLADNY
    LEFT JOIN KLIENT K ON K.ID = P.STRAVNIK
    LEFT JOIN TRASY TK ON TK.ID = K.TRASAVS
    LEFT JOIN PRACOVNIK PR ON PR.ID = P.STRAVNIK
    LEFT JOIN TRASY TP ON TP.ID = PR.PRACOVISTE
    LEFT JOIN CIVILISTA C ON C.ID = P.STRAVNIK
    LEFT JOIN TRASY TC ON TC.ID = C.TRASA
  WHERE P.DATUM >= @DatumOd AND P.DATUM < DATEADD(day, 1, @DatumDo)
    AND (ISNULL(@Klient, 0) = 0 OR P.STRAVNIK = @Klient)
    AND (ISNULL(@Filtr, 2) = 2 OR (@Filtr = 0 AND P.SLOUPEC > 0) OR (@Filtr = 1 AND P.SLOUPEC < 0))
    AND (ISNULL(@Druhpokladny, '') = '' OR DP.NAZEV LIKE @Druhpokladny + '%')) X
ORDER BY CASE WHEN @Razeni IN (0, 5) OR @Razeni IS NULL OR @Razeni < 0 OR @Razeni > 5 THEN X.DATUM END,
  CASE WHEN @Razeni IN (3, 4) THEN X.CASTKA END,
  CASE WHEN @Razeni = 5 THEN X.CASTKA END,
  CASE WHEN @Razeni = 4 THEN X.DATUM END,
  CASE WHEN @Razeni <> 1 AND @Razeni <> 4 AND @Razeni <> 5 OR @Razeni IS NULL THEN X.PRAJM END,
  X.ID
