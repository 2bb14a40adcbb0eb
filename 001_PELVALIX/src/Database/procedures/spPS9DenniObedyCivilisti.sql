-- params: @Datum
-- The daily meal order's tree (frmBeginDen): the outside diners with a meal on @Datum, one row per meal record (OBEDYC)
-- with a count above 0: the record's ID, its route, the diner's name and the meal type's name.
SELECT OC.ID AS id, OC.TRASA AS trasa, CV.PRAJM AS prajm, C.NAZEV AS nazev
FROM OBEDYC OC
  INNER JOIN CIVILISTA CV ON CV.ID = OC.CIVILISTA
  LEFT JOIN CISOBEDA C ON C.ID = OC.CISOBEDA
WHERE OC.POCET > 0 AND OC.DATUM >= @Datum AND OC.DATUM < DATEADD(day, 1, @Datum)
ORDER BY CV.PRIJMENI, CV.JMENO
