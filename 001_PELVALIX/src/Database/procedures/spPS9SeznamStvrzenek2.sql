-- params: @Datumod, @DatumDo, @Zaokrouhleni, @SkupinaUkonu, @SeznamID
-- The payments for the tasks of spPS9BeginPlatba from @Datumod through the day @DatumDo as the items of a
-- direct debit (clsABOWriter): per client with something to pay, his account (KLIENT.CISLOUCTU), Stravne the board, Ukony
-- the tasks, celkem both, pozaokr it rounded by dbo.nahoru with @Zaokrouhleni and zaokr the rounding; @SkupinaUkonu a service
-- group ID (0 all), @SeznamID a comma-separated list of client IDs (empty: all).
SELECT K.ID AS id, K.PRAJM AS prajm, K.OSCIS AS oscis, K.OKRSEK AS okrsek, CAST(ISNULL(K.ULICE, '') + ' ' + ISNULL(K.MESTO, '') AS nvarchar(91)) AS adresa,
  K.CISLOUCTU AS cislouctu, K.EMAIL AS email, CAST(0 AS money) AS Stravne, CAST((P.NEOBEDY + P.OBEDY + P.FAKULTATIVNI) AS money) AS Ukony,
  CAST(((P.NEOBEDY + P.OBEDY + P.FAKULTATIVNI) + 0) AS money) AS celkem, CAST(dbo.nahoru(((P.NEOBEDY + P.OBEDY + P.FAKULTATIVNI) + 0), @Zaokrouhleni) - ((P.NEOBEDY + P.OBEDY + P.FAKULTATIVNI) + 0) AS money) AS zaokr,
  dbo.nahoru(((P.NEOBEDY + P.OBEDY + P.FAKULTATIVNI) + 0), @Zaokrouhleni) AS pozaokr
FROM (SELECT R.KLIENT AS KLIENT,
    SUM(CASE WHEN U.FAKULTATIVNI = 0 AND U.OBEDOVY = 0 THEN PE.POCET * ISNULL(PE.CENAUKONU, 0) ELSE 0 END) AS NEOBEDY,
    SUM(CASE WHEN U.FAKULTATIVNI = 0 AND U.OBEDOVY = 1 THEN PE.POCET * ISNULL(PE.CENAUKONU, 0) ELSE 0 END) AS OBEDY,
    SUM(CASE WHEN U.FAKULTATIVNI = 1 THEN PE.POCET * ISNULL(PE.CENAUKONU, 0) ELSE 0 END) AS FAKULTATIVNI
  FROM PECE PE
    INNER JOIN UKONY Y ON Y.ID = PE.UKONY
    INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
    INNER JOIN UKON U ON U.ID = Y.UKON
  WHERE PE.DATUM >= @Datumod AND PE.DATUM < DATEADD(day, 1, @DatumDo)
    AND (ISNULL(@SkupinaUkonu, 0) = 0 OR U.SKUPINAUKONU = @SkupinaUkonu)
  GROUP BY R.KLIENT) P
  INNER JOIN KLIENT K ON K.ID = P.KLIENT
WHERE (ISNULL(@SeznamID, '') = '' OR ',' + @SeznamID + ',' LIKE '%,' + CAST(K.ID AS varchar(12)) + ',%')
  AND dbo.nahoru(((P.NEOBEDY + P.OBEDY + P.FAKULTATIVNI) + 0), @Zaokrouhleni) > 0
ORDER BY K.PRIJMENI, K.JMENO
