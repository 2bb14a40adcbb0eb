-- params: @Datumod, @DatumDo, @Zaokrouhleni, @SeznamID
-- The clients' meals of the meals register (spPS9BeginObedNEW, 'K') from @Datumod through the day @DatumDo as the items of
-- a direct debit (clsABOWriter): per client with something to pay, his account (KLIENT.CISLOUCTU), Stravne the board
-- (POCET × CENAOBEDA), Ukony the delivery (POCET × CENAUKONU), celkem both, pozaokr it rounded by dbo.nahoru with
-- @Zaokrouhleni and zaokr the rounding; @SeznamID a comma-separated list of client IDs (empty: all).
SELECT K.ID AS id, K.PRAJM AS prajm, K.OSCIS AS oscis, K.OKRSEK AS okrsek, CAST(ISNULL(K.ULICE, '') + ' ' + ISNULL(K.MESTO, '') AS nvarchar(91)) AS adresa,
  K.CISLOUCTU AS cislouctu, K.EMAIL AS email, CAST(M.CENA AS money) AS Stravne, CAST(M.DOVOZ AS money) AS Ukony,
  CAST(M.CENA + M.DOVOZ AS money) AS celkem, CAST(dbo.nahoru(M.CENA + M.DOVOZ, @Zaokrouhleni) - (M.CENA + M.DOVOZ) AS money) AS zaokr,
  dbo.nahoru(M.CENA + M.DOVOZ, @Zaokrouhleni) AS pozaokr
FROM (SELECT R.KLIENT AS KLIENT, SUM(PE.POCET * ISNULL(PE.CENAOBEDA, 0)) AS CENA, SUM(PE.POCET * ISNULL(PE.CENAUKONU, 0)) AS DOVOZ
    FROM PECE PE
      INNER JOIN UKONY Y ON Y.ID = PE.UKONY
      INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
      INNER JOIN UKON U ON U.ID = Y.UKON
    WHERE U.OBEDOVY = 1 AND PE.DATUM >= @Datumod AND PE.DATUM < DATEADD(day, 1, @DatumDo)
    GROUP BY R.KLIENT) M
  INNER JOIN KLIENT K ON K.ID = M.KLIENT
WHERE (ISNULL(@SeznamID, '') = '' OR ',' + @SeznamID + ',' LIKE '%,' + CAST(K.ID AS varchar(12)) + ',%')
  AND dbo.nahoru(M.CENA + M.DOVOZ, @Zaokrouhleni) > 0
ORDER BY K.PRIJMENI, K.JMENO
