-- params: @DatumOd, @DatumDo, @SkupinaTras
-- The weekly order of the menu (rptPredbeznaObjednavka): the meals from @DatumOd through the day @DatumDo with a count
-- above 0 counted per route group (skupina; ' nezadaná skupina tras' for routes without one or meals without a route) and
-- meal type (cisobeda: name and abbreviation) on each weekday (pondeli … nedele) and in all (celkem). Clients' meals are
-- the care records (PECE) of meal services, workers' OBEDYP, outside diners' OBEDYC; the route is the one the meal goes by.
-- @SkupinaTras is the group to print, 'všechny' all of them.
SELECT D.SKUP AS skupina, C.NAZEVAZKRATKA AS cisobeda,
  CAST(SUM(CASE WHEN D.DEN = 1 THEN D.POCET ELSE 0 END) AS int) AS pondeli,
  CAST(SUM(CASE WHEN D.DEN = 2 THEN D.POCET ELSE 0 END) AS int) AS utery,
  CAST(SUM(CASE WHEN D.DEN = 3 THEN D.POCET ELSE 0 END) AS int) AS streda,
  CAST(SUM(CASE WHEN D.DEN = 4 THEN D.POCET ELSE 0 END) AS int) AS ctvrtek,
  CAST(SUM(CASE WHEN D.DEN = 5 THEN D.POCET ELSE 0 END) AS int) AS patek,
  CAST(SUM(CASE WHEN D.DEN = 6 THEN D.POCET ELSE 0 END) AS int) AS sobota,
  CAST(SUM(CASE WHEN D.DEN = 7 THEN D.POCET ELSE 0 END) AS int) AS nedele,
  CAST(SUM(D.POCET) AS int) AS celkem
FROM (SELECT ISNULL(T.SKUPINA, ' nezadaná skupina tras') AS SKUP, M.CISOBEDA AS TYP, M.POCET AS POCET,
      DATEDIFF(day, '19000101', M.DATUM) % 7 + 1 AS DEN
    FROM (SELECT PE.TRASA AS TRASA, PE.CISOBEDA AS CISOBEDA, PE.POCET AS POCET, PE.DATUM AS DATUM
        FROM PECE PE INNER JOIN UKONY Y ON Y.ID = PE.UKONY INNER JOIN UKON U ON U.ID = Y.UKON
        WHERE U.OBEDOVY = 1 AND PE.POCET > 0 AND PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo)
      UNION ALL
      SELECT OP.TRASA, OP.CISOBEDA, OP.POCET, OP.DATUM FROM OBEDYP OP
        WHERE OP.POCET > 0 AND OP.DATUM >= @DatumOd AND OP.DATUM < DATEADD(day, 1, @DatumDo)
      UNION ALL
      SELECT OC.TRASA, OC.CISOBEDA, OC.POCET, OC.DATUM FROM OBEDYC OC
        WHERE OC.POCET > 0 AND OC.DATUM >= @DatumOd AND OC.DATUM < DATEADD(day, 1, @DatumDo)) M
      LEFT JOIN TRASY T ON T.ID = M.TRASA) D
  LEFT JOIN CISOBEDA C ON C.ID = D.TYP
WHERE ISNULL(@SkupinaTras, 'všechny') = 'všechny' OR D.SKUP = @SkupinaTras
GROUP BY D.SKUP, C.NAZEVAZKRATKA
ORDER BY D.SKUP, C.NAZEVAZKRATKA
