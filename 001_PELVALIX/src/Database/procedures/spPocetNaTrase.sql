-- params: @Datum, @Trasa, @Typ, @Okrsek, @Pocet
-- The counts in the footer of a route in the changes report (modul.PocetNaTrase): @Pocet is, for the meals of @Datum going
-- by the route @Trasa, with @Typ 0 the number of clients, 1 the number of meal carriers (the meals of clients and outside
-- diners), 2 the number of workers. Clients' meals are the care records (PECE) of meal services, workers' OBEDYP, outside
-- diners' OBEDYC, each with a count above 0. @Okrsek a prefix of the client's district (empty: any).
IF @Typ = 2
BEGIN
  SELECT @Pocet = COUNT(DISTINCT OP.PRACOVNIK) FROM OBEDYP OP
  WHERE OP.TRASA = @Trasa AND OP.POCET > 0 AND OP.DATUM >= @Datum AND OP.DATUM < DATEADD(day, 1, @Datum)
END
ELSE IF @Typ = 1
BEGIN
  SELECT @Pocet = CAST(ISNULL((SELECT SUM(PE.POCET) FROM PECE PE
      INNER JOIN UKONY Y ON Y.ID = PE.UKONY INNER JOIN UKON U ON U.ID = Y.UKON
      INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI INNER JOIN KLIENT K ON K.ID = R.KLIENT LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
      WHERE U.OBEDOVY = 1 AND PE.TRASA = @Trasa AND PE.POCET > 0 AND PE.DATUM >= @Datum AND PE.DATUM < DATEADD(day, 1, @Datum)
        AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')), 0)
    + ISNULL((SELECT SUM(OC.POCET) FROM OBEDYC OC
      WHERE OC.TRASA = @Trasa AND OC.POCET > 0 AND OC.DATUM >= @Datum AND OC.DATUM < DATEADD(day, 1, @Datum)), 0) AS int)
END
ELSE
BEGIN
  SELECT @Pocet = COUNT(DISTINCT R.KLIENT) FROM PECE PE
    INNER JOIN UKONY Y ON Y.ID = PE.UKONY INNER JOIN UKON U ON U.ID = Y.UKON
    INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI INNER JOIN KLIENT K ON K.ID = R.KLIENT LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  WHERE U.OBEDOVY = 1 AND PE.TRASA = @Trasa AND PE.POCET > 0 AND PE.DATUM >= @Datum AND PE.DATUM < DATEADD(day, 1, @Datum)
    AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
END
