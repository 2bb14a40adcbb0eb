-- params: @Datum, @Okrsek
-- The daily meal order's tree (frmBeginDen): the clients with a meal on @Datum, one row per care record (PECE) of a meal
-- service (UKON.OBEDOVY) with a count above 0: the record's ID, the route it goes by, the client's name and the meal type's
-- name. @Okrsek a prefix of the client's district (empty: any).
SELECT PE.ID AS id, PE.TRASA AS trasa, K.PRAJM AS prajm, C.NAZEV AS nazev
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  LEFT JOIN CISOBEDA C ON C.ID = PE.CISOBEDA
WHERE U.OBEDOVY = 1 AND PE.POCET > 0 AND PE.DATUM >= @Datum AND PE.DATUM < DATEADD(day, 1, @Datum)
  AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
ORDER BY K.PRIJMENI, K.JMENO
