-- params: @DatumOd, @DatumDo, @Zaokrouhleni, @Okrsek, @Pecovatelka, @SkupinaUkonu, @Trasa, @SeznamID, @Donator
-- The payments of the clients for the care recorded (PECE) from @DatumOd through the day @DatumDo: the payment register
-- (TypAgendy.Platba_Klasicky), the dashboard's takings tile and the client card. Care is priced POCET × CENAUKONU: NEOBEDY
-- the services, OBEDY the meal services (UKON.OBEDOVY, the delivery), FAKULTATIVNI the optional ones; the meals' own price
-- (CENAOBEDA, the board) is not a task and is left to the combined payments (STRAVA) and the meals register. BUDEPLATIT is
-- the total rounded by dbo.nahoru with @Zaokrouhleni. Filters (empty: any): @Okrsek a prefix of the client's district,
-- @Pecovatelka the carer's name, @SkupinaUkonu the service group, @Trasa the client's route, @SeznamID a comma-separated list
-- of client IDs, @Donator the municipal office. ZAPLACENO sums the client's payments in the cash book (POKLADNA, SLOUPEC > 0,
-- not the charges) for the period; POZNAMKA is the client's receipt note (DOKLAD) in it.
SELECT K.DVOJICE AS DVOJICE,
  K.ID AS ID,
  K.TITUL AS TITUL,
  K.PRAJM AS PRAJM,
  K.OSCIS AS OSCIS,
  K.ULICE AS ULICE,
  K.PSC AS PSC,
  K.MESTO AS MESTO,
  K.SIPO AS SIPO,
  RIGHT('0' + CAST(MONTH(@DatumOd) AS varchar(2)), 2) + RIGHT(CAST(YEAR(@DatumOd) AS varchar(4)), 2) AS MESICROK,
  CAST(P.NEOBEDY AS money) AS NEOBEDY,
  CAST(P.OBEDY AS money) AS OBEDY,
  CAST(P.FAKULTATIVNI AS money) AS FAKULTATIVNI,
  CAST(P.NEOBEDY + P.OBEDY + P.FAKULTATIVNI AS money) AS CELKEM,
  CAST(P.NEOBEDY + P.OBEDY + P.FAKULTATIVNI AS money) AS MUZEPLATIT,
  dbo.nahoru(P.NEOBEDY + P.OBEDY + P.FAKULTATIVNI, @Zaokrouhleni) AS BUDEPLATIT,
  CAST(0 AS money) AS NEBUDEPLATIT,
  K.OKRSEK AS OKRSEK,
  K.JMENO AS JMENO,
  K.PRIJMENI AS PRIJMENI,
  K.slozenka AS SLOZENKA,
  Z.PLACENI AS ZPUSOBUHRADY,
  CAST(NULL AS varchar(1)) AS CJEDNACI,
  K.RODNE AS RODNE,
  O.NAZEV AS NAZEVOKRSKU,
  (SELECT CAST(SUM(PK.CASTKA) AS money) FROM POKLADNA PK WHERE PK.STRAVNIK = K.ID AND PK.SLOUPEC > 0 AND PK.OBDOBI >= @DatumOd AND PK.OBDOBI < DATEADD(day, 1, @DatumDo)) AS ZAPLACENO,
  T.ID AS IDTRASY,
  T.NAZEV + '-' + ISNULL(CAST(K.PORADIVS AS varchar(8)), '') AS NAZEVTRASY,
  D.NAZEV AS OBEC,
  (SELECT TOP 1 DO.POZNAMKA FROM DOKLAD DO WHERE DO.KLIENT = K.ID AND DO.DATUM >= @DatumOd AND DO.DATUM < DATEADD(day, 1, @DatumDo) ORDER BY DO.DATUM DESC) AS POZNAMKA,
  O.BARVA AS OKRSEK_BARVA,
  T.BARVA AS TRASA_BARVA
FROM (SELECT R.KLIENT AS KLIENT,
    SUM(CASE WHEN U.FAKULTATIVNI = 0 AND U.OBEDOVY = 0 THEN PE.POCET * ISNULL(PE.CENAUKONU, 0) ELSE 0 END) AS NEOBEDY,
    SUM(CASE WHEN U.FAKULTATIVNI = 0 AND U.OBEDOVY = 1 THEN PE.POCET * ISNULL(PE.CENAUKONU, 0) ELSE 0 END) AS OBEDY,
    SUM(CASE WHEN U.FAKULTATIVNI = 1 THEN PE.POCET * ISNULL(PE.CENAUKONU, 0) ELSE 0 END) AS FAKULTATIVNI
  FROM PECE PE
    INNER JOIN UKONY Y ON Y.ID = PE.UKONY
    INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
    INNER JOIN UKON U ON U.ID = Y.UKON
    LEFT JOIN PRACOVNIK PP ON PP.ID = PE.PECOVATELKA
    LEFT JOIN skupinaukonu SU ON SU.ID = U.SKUPINAUKONU
  WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo)
    AND (ISNULL(@Pecovatelka, '') = '' OR PP.PRAJM = @Pecovatelka)
    AND (ISNULL(@SkupinaUkonu, '') = '' OR SU.NAZEV = @SkupinaUkonu)
  GROUP BY R.KLIENT) P
  INNER JOIN KLIENT K ON K.ID = P.KLIENT
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  LEFT JOIN TRASY T ON T.ID = K.TRASAVS
  LEFT JOIN DONATOR D ON D.ID = K.DONATOR
  LEFT JOIN PLACENI Z ON Z.ID = K.slozenka
WHERE (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
  AND (ISNULL(@Trasa, '') = '' OR T.NAZEV = @Trasa)
  AND (ISNULL(@SeznamID, '') = '' OR ',' + @SeznamID + ',' LIKE '%,' + CAST(K.ID AS varchar(12)) + ',%')
  AND (ISNULL(@Donator, '') = '' OR D.NAZEV = @Donator)
ORDER BY K.PRIJMENI, K.JMENO
