-- params: @Datum
-- The daily meal order's tree (frmBeginDen): the workers with a meal on @Datum, one row per meal record (OBEDYP) with a
-- count above 0: the record's ID, its route, the worker's name and the meal type's name.
SELECT OP.ID AS id, OP.TRASA AS trasa, P.PRAJM AS prajm, C.NAZEV AS nazev
FROM OBEDYP OP
  INNER JOIN PRACOVNIK P ON P.ID = OP.PRACOVNIK
  LEFT JOIN CISOBEDA C ON C.ID = OP.CISOBEDA
WHERE OP.POCET > 0 AND OP.DATUM >= @Datum AND OP.DATUM < DATEADD(day, 1, @Datum)
ORDER BY P.PRIJMENI, P.JMENO
