-- params: @DatumOd, @DatumDo, @Trasa
-- The meals of a week in a table (rptPredbeznaObjednavkaTabulka): per diner (id, prajm; pracovnik: klient, pracovník, cizí)
-- the abbreviation of the meal type (CISOBEDA.ZKRATKA) he has on each working day (pondeli … patek) from @DatumOd through
-- the day @DatumDo, empty on a day without a meal. Clients' meals are the care records (PECE) of meal services, workers'
-- OBEDYP, outside diners' OBEDYC, each with a count above 0. @Trasa narrows to the meals going by that route (NULL: all).
SELECT D.STRAVNIK AS id, D.JMENO AS prajm, D.DRUH AS pracovnik,
  MAX(CASE WHEN D.DEN = 1 THEN C.ZKRATKA END) AS pondeli,
  MAX(CASE WHEN D.DEN = 2 THEN C.ZKRATKA END) AS utery,
  MAX(CASE WHEN D.DEN = 3 THEN C.ZKRATKA END) AS streda,
  MAX(CASE WHEN D.DEN = 4 THEN C.ZKRATKA END) AS ctvrtek,
  MAX(CASE WHEN D.DEN = 5 THEN C.ZKRATKA END) AS patek
FROM (SELECT K.ID AS STRAVNIK, K.PRAJM AS JMENO, 'klient' AS DRUH, 1 AS PORADI, PE.TRASA AS CESTA, PE.CISOBEDA AS TYP,
      DATEDIFF(day, '19000101', PE.DATUM) % 7 + 1 AS DEN
    FROM PECE PE
      INNER JOIN UKONY Y ON Y.ID = PE.UKONY
      INNER JOIN UKON U ON U.ID = Y.UKON
      INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
      INNER JOIN KLIENT K ON K.ID = R.KLIENT
    WHERE U.OBEDOVY = 1 AND PE.POCET > 0 AND PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo)
  UNION ALL
  SELECT P.ID, P.PRAJM, 'pracovník', 2, OP.TRASA, OP.CISOBEDA, DATEDIFF(day, '19000101', OP.DATUM) % 7 + 1
    FROM OBEDYP OP INNER JOIN PRACOVNIK P ON P.ID = OP.PRACOVNIK
    WHERE OP.POCET > 0 AND OP.DATUM >= @DatumOd AND OP.DATUM < DATEADD(day, 1, @DatumDo)
  UNION ALL
  SELECT CV.ID, CV.PRAJM, 'cizí', 3, OC.TRASA, OC.CISOBEDA, DATEDIFF(day, '19000101', OC.DATUM) % 7 + 1
    FROM OBEDYC OC INNER JOIN CIVILISTA CV ON CV.ID = OC.CIVILISTA
    WHERE OC.POCET > 0 AND OC.DATUM >= @DatumOd AND OC.DATUM < DATEADD(day, 1, @DatumDo)) D
  LEFT JOIN CISOBEDA C ON C.ID = D.TYP
WHERE @Trasa IS NULL OR D.CESTA = @Trasa
GROUP BY D.PORADI, D.DRUH, D.STRAVNIK, D.JMENO
ORDER BY D.PORADI, D.JMENO
