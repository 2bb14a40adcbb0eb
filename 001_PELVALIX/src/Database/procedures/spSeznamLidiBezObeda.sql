-- params: @Datum, @Trasa
-- Clients without a meal on @Datum (rptSeznamLidiBezObeda): the clients of the route @Trasa (their weekday route,
-- KLIENT.TRASAVS, or on weekends and holidays their weekend one, TRASANE) whose contract in force that day (begun by then,
-- not ended) has a meal service (UKON.OBEDOVY), but who have no meal recorded (PECE with a count above 0) that day; with
-- the route's name.
SELECT K.ID AS id, K.PRAJM AS PRAJM, T.NAZEV AS trasa
FROM KLIENT K
  INNER JOIN TRASY T ON T.ID = CASE WHEN dbo.fnJeSoNeSv(@Datum) = 1 THEN K.TRASANE ELSE K.TRASAVS END
WHERE T.ID = @Trasa
  AND EXISTS (SELECT Y.ID FROM ROZHODNUTI R INNER JOIN UKONY Y ON Y.ROZHODNUTI = R.ID INNER JOIN UKON U ON U.ID = Y.UKON
    WHERE R.KLIENT = K.ID AND U.OBEDOVY = 1 AND R.DZAHAJENI <= @Datum AND (R.DUKONCENI IS NULL OR R.DUKONCENI >= @Datum))
  AND NOT EXISTS (SELECT PE.ID FROM PECE PE INNER JOIN UKONY Y ON Y.ID = PE.UKONY INNER JOIN UKON U ON U.ID = Y.UKON
    INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
    WHERE R.KLIENT = K.ID AND U.OBEDOVY = 1 AND PE.POCET > 0 AND PE.DATUM >= @Datum AND PE.DATUM < DATEADD(day, 1, @Datum))
ORDER BY K.PRIJMENI, K.JMENO
