-- params: @Datum, @Oproti, @Vikendova, @okrsek
-- Changes of the daily meal order (rptZmeny): the diners whose meal differs between @Oproti and @Datum: DNESNE 'přihlášen'
-- for a meal on @Datum but none on @Oproti, 'odhlášen' the other way round; per route (CILNAZEV, CILID: the route of that
-- meal record), the kind of diner (PRACOVNIK: Klient, Pracovník, Cizí strávník) and the name. Clients' meals are the care
-- records (PECE) of a meal service (compared per contract service), workers' OBEDYP, outside diners' OBEDYC, each with a
-- count above 0. @okrsek a prefix of the client's district (empty: any); @Vikendova is not used.
SELECT T.NAZEV AS CILNAZEV, T.ID AS CILID, D.DRUH AS PRACOVNIK, D.PRAJM AS PRAJM, D.ZMENA AS DNESNE
FROM (SELECT PE.TRASA AS TRASA, 'Klient' AS DRUH, K.PRAJM AS PRAJM,
      CASE WHEN PE.DATUM >= @Datum AND PE.DATUM < DATEADD(day, 1, @Datum) THEN 'přihlášen' ELSE 'odhlášen' END AS ZMENA
    FROM PECE PE
      INNER JOIN UKONY Y ON Y.ID = PE.UKONY
      INNER JOIN UKON U ON U.ID = Y.UKON
      INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
      INNER JOIN KLIENT K ON K.ID = R.KLIENT
      LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
    WHERE U.OBEDOVY = 1 AND PE.POCET > 0 AND (ISNULL(@okrsek, '') = '' OR O.NAZEV LIKE @okrsek + '%')
      AND ((PE.DATUM >= @Datum AND PE.DATUM < DATEADD(day, 1, @Datum)
          AND NOT EXISTS (SELECT P2.ID FROM PECE P2 WHERE P2.UKONY = PE.UKONY AND P2.POCET > 0 AND P2.DATUM >= @Oproti AND P2.DATUM < DATEADD(day, 1, @Oproti)))
        OR (PE.DATUM >= @Oproti AND PE.DATUM < DATEADD(day, 1, @Oproti)
          AND NOT EXISTS (SELECT P2.ID FROM PECE P2 WHERE P2.UKONY = PE.UKONY AND P2.POCET > 0 AND P2.DATUM >= @Datum AND P2.DATUM < DATEADD(day, 1, @Datum))))
  UNION ALL
  SELECT OP.TRASA, 'Pracovník', P.PRAJM,
      CASE WHEN OP.DATUM >= @Datum AND OP.DATUM < DATEADD(day, 1, @Datum) THEN 'přihlášen' ELSE 'odhlášen' END
    FROM OBEDYP OP INNER JOIN PRACOVNIK P ON P.ID = OP.PRACOVNIK
    WHERE OP.POCET > 0
      AND ((OP.DATUM >= @Datum AND OP.DATUM < DATEADD(day, 1, @Datum)
          AND NOT EXISTS (SELECT O2.ID FROM OBEDYP O2 WHERE O2.PRACOVNIK = OP.PRACOVNIK AND O2.POCET > 0 AND O2.DATUM >= @Oproti AND O2.DATUM < DATEADD(day, 1, @Oproti)))
        OR (OP.DATUM >= @Oproti AND OP.DATUM < DATEADD(day, 1, @Oproti)
          AND NOT EXISTS (SELECT O2.ID FROM OBEDYP O2 WHERE O2.PRACOVNIK = OP.PRACOVNIK AND O2.POCET > 0 AND O2.DATUM >= @Datum AND O2.DATUM < DATEADD(day, 1, @Datum))))
  UNION ALL
  SELECT OC.TRASA, 'Cizí strávník', CV.PRAJM,
      CASE WHEN OC.DATUM >= @Datum AND OC.DATUM < DATEADD(day, 1, @Datum) THEN 'přihlášen' ELSE 'odhlášen' END
    FROM OBEDYC OC INNER JOIN CIVILISTA CV ON CV.ID = OC.CIVILISTA
    WHERE OC.POCET > 0
      AND ((OC.DATUM >= @Datum AND OC.DATUM < DATEADD(day, 1, @Datum)
          AND NOT EXISTS (SELECT O2.ID FROM OBEDYC O2 WHERE O2.CIVILISTA = OC.CIVILISTA AND O2.POCET > 0 AND O2.DATUM >= @Oproti AND O2.DATUM < DATEADD(day, 1, @Oproti)))
        OR (OC.DATUM >= @Oproti AND OC.DATUM < DATEADD(day, 1, @Oproti)
          AND NOT EXISTS (SELECT O2.ID FROM OBEDYC O2 WHERE O2.CIVILISTA = OC.CIVILISTA AND O2.POCET > 0 AND O2.DATUM >= @Datum AND O2.DATUM < DATEADD(day, 1, @Datum))))) D
  LEFT JOIN TRASY T ON T.ID = D.TRASA
ORDER BY T.NAZEV, D.PRAJM
