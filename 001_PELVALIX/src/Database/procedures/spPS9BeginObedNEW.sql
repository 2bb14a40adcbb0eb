-- params: @DatumOd, @DatumDo, @Zaokrouhleni, @Trasa, @Okrsek, @JenPlatici, @TypStravnika, @seznamID
-- The meals register (TypAgendy.Obedy): per diner, the meals from @DatumOd through the day @DatumDo: clients ('K', the care
-- records PECE of meal services, UKON.OBEDOVY, priced POCET × CENAOBEDA, with the delivery POCET × CENAUKONU as NEOBEDY),
-- workers ('P', OBEDYP) and outside diners ('C', OBEDYC). BUDEPLATIT is the total rounded by dbo.nahoru with @Zaokrouhleni.
-- @TypStravnika 0 (or empty) all, 1 clients, 2 workers, 3 outside diners; @Trasa the name of the route the meals went by;
-- @Okrsek a prefix of the client's district (workers and outside diners have none and are left out by it); @JenPlatici 1
-- only those with something to pay; @seznamID a comma-separated list of ENTITA_A_ID (K1,P2,C3; empty: any). ZAPLACENO sums the client's cash
-- book entries (POKLADNA) in the period. PRACOVNIK tells what ID is: 0 a client, 1 a worker, 2 an outside diner (the agenda
-- opens frmKalendar2, frmKalendarP or frmKalendarC by it).
SELECT CAST(K.DVOJICE AS int) AS DVOJICE, 'K' AS ENTITA, K.ID AS ID, K.PRAJM AS PRAJM, K.TITUL AS TITUL, K.OSCIS AS OSCIS, K.ULICE AS ULICE, K.PSC AS PSC, K.MESTO AS MESTO,
  RIGHT('0' + CAST(MONTH(@DatumOd) AS varchar(2)), 2) + RIGHT(CAST(YEAR(@DatumOd) AS varchar(4)), 2) AS MESICROK,
  dbo.nahoru(M.DOVOZ, @Zaokrouhleni) AS NEOBEDY, dbo.nahoru(M.CENA, @Zaokrouhleni) AS OBEDY,
  dbo.nahoru(M.CENA + M.DOVOZ, @Zaokrouhleni) AS MAPLATIT, dbo.nahoru(M.CENA + M.DOVOZ, @Zaokrouhleni) AS BUDEPLATIT,
  CAST(M.POCET AS money) AS POCET, K.JMENO AS JMENO, K.PRIJMENI AS PRIJMENI, CAST(M.CENA AS money) AS CENA, CAST(0 AS int) AS PRACOVNIK,
  K.slozenka AS SLOZENKA, Z.PLACENI AS ZPUSOBUHRADY, K.RODNE AS RODNE, CAST(NULL AS varchar(1)) AS CJEDNACI,
  O.CISLO AS OKRSEK, O.ID AS OKRSEKID, O.NAZEV AS NAZEVOKRSKU, O.BARVA AS OKRSEK_BARVA,
  T.ID AS IDTRASY, CASE WHEN T.ID IS NULL THEN NULL ELSE T.NAZEV + '-' + ISNULL(CAST(K.PORADIVS AS varchar(3)), '') END AS NAZEVTRASY, T.BARVA AS TRASA_BARVA,
  (SELECT CAST(SUM(PK.CASTKA) AS money) FROM POKLADNA PK WHERE PK.STRAVNIK = K.ID AND PK.OBDOBI >= @DatumOd AND PK.OBDOBI < DATEADD(day, 1, @DatumDo)) AS zaplaceno,
  (SELECT TOP 1 DO.POZNAMKA FROM DOKLAD DO WHERE DO.KLIENT = K.ID AND DO.DATUM >= @DatumOd AND DO.DATUM < DATEADD(day, 1, @DatumDo) ORDER BY DO.DATUM DESC) AS POZNAMKA,
  'K' + CAST(K.ID AS varchar(30)) AS ENTITA_A_ID, 'Klient' AS STRAVNIK
FROM (SELECT R.KLIENT AS KLIENT, SUM(PE.POCET) AS POCET, SUM(PE.POCET * ISNULL(PE.CENAOBEDA, 0)) AS CENA, SUM(PE.POCET * ISNULL(PE.CENAUKONU, 0)) AS DOVOZ
    FROM PECE PE
      INNER JOIN UKONY Y ON Y.ID = PE.UKONY
      INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
      INNER JOIN UKON U ON U.ID = Y.UKON
      LEFT JOIN TRASY TR ON TR.ID = PE.TRASA
    WHERE U.OBEDOVY = 1 AND PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo)
      AND (ISNULL(@Trasa, '') = '' OR TR.NAZEV = @Trasa)
    GROUP BY R.KLIENT) M
  INNER JOIN KLIENT K ON K.ID = M.KLIENT
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  LEFT JOIN TRASY T ON T.ID = K.TRASAVS
  LEFT JOIN PLACENI Z ON Z.ID = K.slozenka
WHERE ISNULL(@TypStravnika, 0) IN (0, 1)
  AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
  AND (ISNULL(@JenPlatici, 0) = 0 OR dbo.nahoru(M.CENA + M.DOVOZ, @Zaokrouhleni) > 0)
  AND (ISNULL(@seznamID, '') = '' OR ',' + @seznamID + ',' LIKE '%,K' + CAST(K.ID AS varchar(12)) + ',%')
UNION ALL
SELECT CAST(0 AS int), 'P', P.ID, P.PRAJM, P.TITUL, P.OSCIS, P.ULICE, P.PSC, P.MESTO,
  RIGHT('0' + CAST(MONTH(@DatumOd) AS varchar(2)), 2) + RIGHT(CAST(YEAR(@DatumOd) AS varchar(4)), 2),
  0, dbo.nahoru(M.CENA, @Zaokrouhleni), dbo.nahoru(M.CENA, @Zaokrouhleni), dbo.nahoru(M.CENA, @Zaokrouhleni),
  CAST(M.POCET AS money), P.JMENO, P.PRIJMENI, CAST(M.CENA AS money), 1,
  NULL, NULL, P.RODNE, NULL,
  NULL, NULL, NULL, NULL,
  T.ID, T.NAZEV, T.BARVA,
  NULL, NULL,
  'P' + CAST(P.ID AS varchar(30)), 'Pracovník'
FROM (SELECT OP.PRACOVNIK AS PRACOVNIK, SUM(OP.POCET) AS POCET, SUM(OP.POCET * ISNULL(OP.CENAOBEDA, 0)) AS CENA
    FROM OBEDYP OP
      LEFT JOIN TRASY TR ON TR.ID = OP.TRASA
    WHERE OP.DATUM >= @DatumOd AND OP.DATUM < DATEADD(day, 1, @DatumDo)
      AND (ISNULL(@Trasa, '') = '' OR TR.NAZEV = @Trasa)
    GROUP BY OP.PRACOVNIK) M
  INNER JOIN PRACOVNIK P ON P.ID = M.PRACOVNIK
  LEFT JOIN TRASY T ON T.ID = P.PRACOVISTE
WHERE ISNULL(@TypStravnika, 0) IN (0, 2) AND ISNULL(@Okrsek, '') = ''
  AND (ISNULL(@JenPlatici, 0) = 0 OR dbo.nahoru(M.CENA, @Zaokrouhleni) > 0)
  AND (ISNULL(@seznamID, '') = '' OR ',' + @seznamID + ',' LIKE '%,P' + CAST(P.ID AS varchar(12)) + ',%')
UNION ALL
SELECT CAST(0 AS int), 'C', C.ID, C.PRAJM, NULL, C.OSCIS, C.ULICE, C.PSC, C.MESTO,
  RIGHT('0' + CAST(MONTH(@DatumOd) AS varchar(2)), 2) + RIGHT(CAST(YEAR(@DatumOd) AS varchar(4)), 2),
  0, dbo.nahoru(M.CENA, @Zaokrouhleni), dbo.nahoru(M.CENA, @Zaokrouhleni), dbo.nahoru(M.CENA, @Zaokrouhleni),
  CAST(M.POCET AS money), C.JMENO, C.PRIJMENI, CAST(M.CENA AS money), 2,
  NULL, NULL, NULL, NULL,
  NULL, NULL, NULL, NULL,
  T.ID, T.NAZEV, T.BARVA,
  NULL, NULL,
  'C' + CAST(C.ID AS varchar(30)), 'Cizí'
FROM (SELECT OC.CIVILISTA AS CIVILISTA, SUM(OC.POCET) AS POCET, SUM(OC.POCET * ISNULL(OC.CENAOBEDA, 0)) AS CENA
    FROM OBEDYC OC
      LEFT JOIN TRASY TR ON TR.ID = OC.TRASA
    WHERE OC.DATUM >= @DatumOd AND OC.DATUM < DATEADD(day, 1, @DatumDo)
      AND (ISNULL(@Trasa, '') = '' OR TR.NAZEV = @Trasa)
    GROUP BY OC.CIVILISTA) M
  INNER JOIN CIVILISTA C ON C.ID = M.CIVILISTA
  LEFT JOIN TRASY T ON T.ID = C.TRASA
WHERE ISNULL(@TypStravnika, 0) IN (0, 3) AND ISNULL(@Okrsek, '') = ''
  AND (ISNULL(@JenPlatici, 0) = 0 OR dbo.nahoru(M.CENA, @Zaokrouhleni) > 0)
  AND (ISNULL(@seznamID, '') = '' OR ',' + @seznamID + ',' LIKE '%,C' + CAST(C.ID AS varchar(12)) + ',%')
ORDER BY 17, 16
