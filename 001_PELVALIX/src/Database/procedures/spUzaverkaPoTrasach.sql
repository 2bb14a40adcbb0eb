-- params: @DatumOd, @DatumDo
-- Meal closing by route (rptUzaverkaPoTrasach): the meals from @DatumOd through the day @DatumDo per category (clients: PECE of
-- meal services, UKON.OBEDOVY; workers: OBEDYP; outside diners: OBEDYC), route group (TRASY.SKUPINA), route of the meal
-- (TRASA) and meal price: OBEDU the sum of POCET, CELKEM POCET × CENAOBEDA.
SELECT X.kategorie AS kategorie, T.SKUPINA AS SKUPINA, T.NAZEV AS NAZEV,
  CAST(SUM(X.POCET) AS money) AS OBEDU, X.CENAOBEDA AS CENAOBEDA, CAST(SUM(X.POCET * X.CENAOBEDA) AS money) AS CELKEM
FROM (SELECT 'Klienti' AS kategorie, PE.TRASA AS TRASA, PE.POCET AS POCET, PE.CENAOBEDA AS CENAOBEDA
    FROM PECE PE
      INNER JOIN UKONY Y ON Y.ID = PE.UKONY
      INNER JOIN UKON U ON U.ID = Y.UKON
    WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND U.OBEDOVY = 1
  UNION ALL
  SELECT 'Pracovníci', OP.TRASA, OP.POCET, OP.CENAOBEDA
    FROM OBEDYP OP
    WHERE OP.DATUM >= @DatumOd AND OP.DATUM < DATEADD(day, 1, @DatumDo)
  UNION ALL
  SELECT 'Cizí strávníci', OC.TRASA, OC.POCET, OC.CENAOBEDA
    FROM OBEDYC OC
    WHERE OC.DATUM >= @DatumOd AND OC.DATUM < DATEADD(day, 1, @DatumDo)) X
  LEFT JOIN TRASY T ON T.ID = X.TRASA
WHERE X.POCET <> 0
GROUP BY T.SKUPINA, T.NAZEV, X.kategorie, X.CENAOBEDA
ORDER BY T.SKUPINA, T.NAZEV, X.kategorie, X.CENAOBEDA
