-- params: @Datum, @Skupinatras
-- The daily meal order for Excel (a pivot of route × meal type): one row per meal of @Datum with a count above 0 on a route
-- of the group @Skupinatras: the kind of diner (Klient, Pracovník, Cizí strávník), the diner's name, the count, the meal
-- type and the route the meal goes by that day. Clients' meals are the care records (PECE) of meal services, workers'
-- OBEDYP, outside diners' OBEDYC.
SELECT D.DRUH AS [Strávník], D.PRAJM AS [Příjmení a jméno], D.POCET AS [Počet obědů], C.NAZEV AS [Typ oběda], T.NAZEV AS [Trasa]
FROM (SELECT PE.TRASA AS TRASA, PE.CISOBEDA AS CISOBEDA, PE.POCET AS POCET, 'Klient' AS DRUH, K.PRAJM AS PRAJM
    FROM PECE PE
      INNER JOIN UKONY Y ON Y.ID = PE.UKONY
      INNER JOIN UKON U ON U.ID = Y.UKON
      INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
      INNER JOIN KLIENT K ON K.ID = R.KLIENT
    WHERE U.OBEDOVY = 1 AND PE.POCET > 0 AND PE.DATUM >= @Datum AND PE.DATUM < DATEADD(day, 1, @Datum)
  UNION ALL
  SELECT OP.TRASA, OP.CISOBEDA, OP.POCET, 'Pracovník', P.PRAJM
    FROM OBEDYP OP INNER JOIN PRACOVNIK P ON P.ID = OP.PRACOVNIK
    WHERE OP.POCET > 0 AND OP.DATUM >= @Datum AND OP.DATUM < DATEADD(day, 1, @Datum)
  UNION ALL
  SELECT OC.TRASA, OC.CISOBEDA, OC.POCET, 'Cizí strávník', CV.PRAJM
    FROM OBEDYC OC INNER JOIN CIVILISTA CV ON CV.ID = OC.CIVILISTA
    WHERE OC.POCET > 0 AND OC.DATUM >= @Datum AND OC.DATUM < DATEADD(day, 1, @Datum)) D
  INNER JOIN TRASY T ON T.ID = D.TRASA
  LEFT JOIN CISOBEDA C ON C.ID = D.CISOBEDA
WHERE T.SKUPINA = @Skupinatras
ORDER BY T.NAZEV, D.PRAJM
