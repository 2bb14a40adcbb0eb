-- params: @Datum, @Okrsek
-- The list of diners of @Datum (rptSeznamStravniku, by day, route or route group): one row per meal with a count above 0:
-- the route's group (SKUPINA) and name (CILNAZEV, the route the meal goes by that day), the kind of diner (PRACOVNIK:
-- Klienti, Pracovníci, Cizí strávníci), the meal type, the diner's name and ID, the count and, for clients, the contract's
-- service (UKONY). Clients' meals are the care records (PECE) of meal services, workers' OBEDYP, outside diners' OBEDYC.
-- @Okrsek a prefix of the client's district (empty: any); it does not narrow workers and outside diners.
SELECT T.SKUPINA AS SKUPINA, T.NAZEV AS CILNAZEV, D.DRUH AS PRACOVNIK, C.NAZEV AS CISOBEDA, D.PRAJM AS PRAJM,
  D.STRAVNIKID AS STRAVNIKID, D.POCET AS POCET, D.UKONY AS UKONY
FROM (SELECT PE.TRASA AS TRASA, PE.CISOBEDA AS CISOBEDA, PE.POCET AS POCET, 'Klienti' AS DRUH, 1 AS PORADI, K.PRAJM AS PRAJM,
      K.ID AS STRAVNIKID, PE.UKONY AS UKONY
    FROM PECE PE
      INNER JOIN UKONY Y ON Y.ID = PE.UKONY
      INNER JOIN UKON U ON U.ID = Y.UKON
      INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
      INNER JOIN KLIENT K ON K.ID = R.KLIENT
      LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
    WHERE U.OBEDOVY = 1 AND PE.POCET > 0 AND PE.DATUM >= @Datum AND PE.DATUM < DATEADD(day, 1, @Datum)
      AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
  UNION ALL
  SELECT OP.TRASA, OP.CISOBEDA, OP.POCET, 'Pracovníci', 2, P.PRAJM, P.ID, NULL
    FROM OBEDYP OP INNER JOIN PRACOVNIK P ON P.ID = OP.PRACOVNIK
    WHERE OP.POCET > 0 AND OP.DATUM >= @Datum AND OP.DATUM < DATEADD(day, 1, @Datum)
  UNION ALL
  SELECT OC.TRASA, OC.CISOBEDA, OC.POCET, 'Cizí strávníci', 3, CV.PRAJM, CV.ID, NULL
    FROM OBEDYC OC INNER JOIN CIVILISTA CV ON CV.ID = OC.CIVILISTA
    WHERE OC.POCET > 0 AND OC.DATUM >= @Datum AND OC.DATUM < DATEADD(day, 1, @Datum)) D
  LEFT JOIN TRASY T ON T.ID = D.TRASA
  LEFT JOIN CISOBEDA C ON C.ID = D.CISOBEDA
ORDER BY T.SKUPINA, T.NAZEV, D.PORADI, C.NAZEV, D.PRAJM
