-- params: @DatumOd, @DatumDo, @Ukony
-- "Kombinace úkonů" (rptKombinace): the clients who from @DatumOd through the day @DatumDo had care (PECE, POCET <> 0) of every
-- one of the services @Ukony (comma-separated UKON IDs).
SELECT K.PRAJM AS PRAJM
FROM KLIENT K
WHERE (SELECT COUNT(DISTINCT Y.UKON) FROM PECE PE
    INNER JOIN UKONY Y ON Y.ID = PE.UKONY
    INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  WHERE R.KLIENT = K.ID AND PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND PE.POCET <> 0
    AND ',' + @Ukony + ',' LIKE '%,' + CAST(Y.UKON AS varchar(12)) + ',%')
  = (SELECT COUNT(*) FROM UKON U WHERE ',' + @Ukony + ',' LIKE '%,' + CAST(U.ID AS varchar(12)) + ',%')
ORDER BY K.PRIJMENI, K.JMENO
