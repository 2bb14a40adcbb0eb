-- params: @Datum, @Okrsek
-- The daily meal order (rptDenniObjednavka2): the meals of @Datum counted per route group (SKUPINA), route (CILNAZEVX, the
-- route the meal goes by that day), meal type (CISOBEDA) and kind of diner (PRACOVNIK: Klienti, Pracovníci, Cizí
-- strávníci). Clients' meals are the care records (PECE) of meal services, workers' OBEDYP, outside diners' OBEDYC, each
-- with a count above 0. @Okrsek a prefix of the client's district (empty: any); it does not narrow workers and outside
-- diners.
SELECT T.SKUPINA AS SKUPINA, T.NAZEV AS CILNAZEVX, D.DRUH AS PRACOVNIK, C.NAZEV AS CISOBEDA, CAST(SUM(D.POCET) AS money) AS OBEDU
FROM (SELECT PE.TRASA AS TRASA, PE.CISOBEDA AS CISOBEDA, PE.POCET AS POCET, 'Klienti' AS DRUH, 1 AS PORADI
    FROM PECE PE
      INNER JOIN UKONY Y ON Y.ID = PE.UKONY
      INNER JOIN UKON U ON U.ID = Y.UKON
      INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
      INNER JOIN KLIENT K ON K.ID = R.KLIENT
      LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
    WHERE U.OBEDOVY = 1 AND PE.POCET > 0 AND PE.DATUM >= @Datum AND PE.DATUM < DATEADD(day, 1, @Datum)
      AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
  UNION ALL
  SELECT OP.TRASA, OP.CISOBEDA, OP.POCET, 'Pracovníci', 2
    FROM OBEDYP OP
    WHERE OP.POCET > 0 AND OP.DATUM >= @Datum AND OP.DATUM < DATEADD(day, 1, @Datum)
  UNION ALL
  SELECT OC.TRASA, OC.CISOBEDA, OC.POCET, 'Cizí strávníci', 3
    FROM OBEDYC OC
    WHERE OC.POCET > 0 AND OC.DATUM >= @Datum AND OC.DATUM < DATEADD(day, 1, @Datum)) D
  LEFT JOIN TRASY T ON T.ID = D.TRASA
  LEFT JOIN CISOBEDA C ON C.ID = D.CISOBEDA
GROUP BY T.SKUPINA, T.NAZEV, C.NAZEV, D.DRUH, D.PORADI
ORDER BY T.SKUPINA, T.NAZEV, C.NAZEV, D.PORADI
