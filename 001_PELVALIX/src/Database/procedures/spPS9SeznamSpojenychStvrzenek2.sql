-- params: @Datumod, @DatumDo, @Zaokrouhleni, @SkupinaUkonu, @SeznamID
-- The combined payments of spPS9BeginSpojenaPlatba (the tasks and the board of the month) as the items of a
-- direct debit (clsABOWriter): per client with something to pay, his account (KLIENT.CISLOUCTU), Stravne the board, Ukony
-- the tasks, celkem both, pozaokr it rounded by dbo.nahoru with @Zaokrouhleni and zaokr the rounding; @SkupinaUkonu a service
-- group ID (0 all), @SeznamID a comma-separated list of client IDs (empty: all).
SELECT K.ID AS id, K.PRAJM AS prajm, K.OSCIS AS oscis, K.OKRSEK AS OKRSEK, CAST(ISNULL(K.ULICE, '') + ' ' + ISNULL(K.MESTO, '') AS nvarchar(91)) AS adresa,
  K.CISLOUCTU AS cislouctu, K.EMAIL AS email, CAST(P.STRAVA AS money) AS Stravne, CAST((P.NEOBEDY + P.OBEDY + P.FAKULTATIVNI) AS money) AS Ukony,
  CAST(((P.NEOBEDY + P.OBEDY + P.FAKULTATIVNI) + P.STRAVA) AS money) AS celkem, CAST(dbo.nahoru(((P.NEOBEDY + P.OBEDY + P.FAKULTATIVNI) + P.STRAVA), @Zaokrouhleni) - ((P.NEOBEDY + P.OBEDY + P.FAKULTATIVNI) + P.STRAVA) AS money) AS zaokr,
  dbo.nahoru(((P.NEOBEDY + P.OBEDY + P.FAKULTATIVNI) + P.STRAVA), @Zaokrouhleni) AS pozaokr
FROM (SELECT R.KLIENT AS KLIENT,
    SUM(CASE WHEN U.FAKULTATIVNI = 0 AND U.OBEDOVY = 0 THEN PE.POCET * ISNULL(PE.CENAUKONU, 0) ELSE 0 END) AS NEOBEDY,
    SUM(CASE WHEN U.FAKULTATIVNI = 0 AND U.OBEDOVY = 1 THEN PE.POCET * ISNULL(PE.CENAUKONU, 0) ELSE 0 END) AS OBEDY,
    SUM(CASE WHEN U.FAKULTATIVNI = 1 THEN PE.POCET * ISNULL(PE.CENAUKONU, 0) ELSE 0 END) AS FAKULTATIVNI,
    SUM(PE.POCET * ISNULL(PE.CENAOBEDA, 0)) AS STRAVA
  FROM PECE PE
    INNER JOIN UKONY Y ON Y.ID = PE.UKONY
    INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
    INNER JOIN UKON U ON U.ID = Y.UKON
  WHERE PE.DATUM >= @Datumod AND PE.DATUM < DATEADD(day, 1, @DatumDo)
    AND (ISNULL(@SkupinaUkonu, 0) = 0 OR U.SKUPINAUKONU = @SkupinaUkonu)
  GROUP BY R.KLIENT) P
  INNER JOIN KLIENT K ON K.ID = P.KLIENT
WHERE (ISNULL(@SeznamID, '') = '' OR ',' + @SeznamID + ',' LIKE '%,' + CAST(K.ID AS varchar(12)) + ',%')
  AND dbo.nahoru(((P.NEOBEDY + P.OBEDY + P.FAKULTATIVNI) + P.STRAVA), @Zaokrouhleni) > 0
ORDER BY K.PRIJMENI, K.JMENO
