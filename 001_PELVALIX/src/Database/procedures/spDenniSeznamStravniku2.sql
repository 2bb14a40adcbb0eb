-- params: @Datum, @Okrsek
-- The list of diners of @Datum by their home route (rptDenniTrasaKartove): one row per meal with a count above 0: the
-- diner's home route (NAZEV: the client's weekday route KLIENT.TRASAVS, the outside diner's CIVILISTA.TRASA; workers have
-- none), the route the meal goes by that day (CILNAZEV), the meal type and the diner's name. Clients' meals are the care
-- records (PECE) of meal services, workers' OBEDYP, outside diners' OBEDYC. @Okrsek a prefix of the client's district
-- (empty: any); it does not narrow workers and outside diners.
SELECT H.NAZEV AS NAZEV, T.NAZEV AS CILNAZEV, C.NAZEV AS CISOBEDA, D.PRAJM AS PRAJM
FROM (SELECT K.TRASAVS AS DOMOVSKA, PE.TRASA AS TRASA, PE.CISOBEDA AS CISOBEDA, K.PRAJM AS PRAJM
    FROM PECE PE
      INNER JOIN UKONY Y ON Y.ID = PE.UKONY
      INNER JOIN UKON U ON U.ID = Y.UKON
      INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
      INNER JOIN KLIENT K ON K.ID = R.KLIENT
      LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
    WHERE U.OBEDOVY = 1 AND PE.POCET > 0 AND PE.DATUM >= @Datum AND PE.DATUM < DATEADD(day, 1, @Datum)
      AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
  UNION ALL
  SELECT NULL, OP.TRASA, OP.CISOBEDA, P.PRAJM
    FROM OBEDYP OP INNER JOIN PRACOVNIK P ON P.ID = OP.PRACOVNIK
    WHERE OP.POCET > 0 AND OP.DATUM >= @Datum AND OP.DATUM < DATEADD(day, 1, @Datum)
  UNION ALL
  SELECT CV.TRASA, OC.TRASA, OC.CISOBEDA, CV.PRAJM
    FROM OBEDYC OC INNER JOIN CIVILISTA CV ON CV.ID = OC.CIVILISTA
    WHERE OC.POCET > 0 AND OC.DATUM >= @Datum AND OC.DATUM < DATEADD(day, 1, @Datum)) D
  LEFT JOIN TRASY H ON H.ID = D.DOMOVSKA
  LEFT JOIN TRASY T ON T.ID = D.TRASA
  LEFT JOIN CISOBEDA C ON C.ID = D.CISOBEDA
ORDER BY H.NAZEV, D.PRAJM
