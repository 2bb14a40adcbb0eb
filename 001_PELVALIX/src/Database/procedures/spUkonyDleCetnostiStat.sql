-- params: @DatumOd, @DatumDo
-- Task statistics in summary (rptUkonySouhrnne, "Souhrnně"): per service from the records (RUCNE 'z evidence'), by the client's
-- district (OKRSEK) and the service group (SKUPINAUKONU): POCET the count and CENA the price (POCET × CENAUKONU) of the care
-- (PECE) from @DatumOd through the day @DatumDo, NASMLOUVALI the clients whose contract in force in the period (begun by
-- @DatumDo, not ended before @DatumOd) has the service, VYUZILI the clients who had care of it; then the counts entered by hand
-- for services outside the records (STAT_UKONY, RUCNE 'mimo evidenci').
SELECT 'z evidence' AS RUCNE, S.NAZEV AS SKUPINAUKONU, O.NAZEV AS OKRSEK, U.NAZEV AS NAZEV,
  CAST(SUM(X.POCET) AS int) AS POCET, CAST(SUM(X.CENA) AS money) AS CENA,
  COUNT(DISTINCT CASE WHEN X.SMLUVA = 1 THEN X.KLIENT END) AS NASMLOUVALI,
  COUNT(DISTINCT CASE WHEN X.POUZIL = 1 THEN X.KLIENT END) AS VYUZILI
FROM (SELECT R.KLIENT AS KLIENT, Y.UKON AS UKON, 1 AS SMLUVA, 0 AS POUZIL, 0 AS POCET, 0 AS CENA
    FROM UKONY Y
      INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
    WHERE R.TYP <> 4 AND R.DZAHAJENI < DATEADD(day, 1, @DatumDo) AND (R.DUKONCENI IS NULL OR R.DUKONCENI >= @DatumOd)
      AND NOT EXISTS (SELECT 1 FROM ROZHODNUTI E WHERE E.KLIENT = R.KLIENT AND E.TYP = 4 AND E.DZAHAJENI >= R.DZAHAJENI AND E.DZAHAJENI < @DatumOd)
  UNION ALL
  SELECT R.KLIENT, Y.UKON, 0, 1, PE.POCET, PE.POCET * PE.CENAUKONU
    FROM PECE PE
      INNER JOIN UKONY Y ON Y.ID = PE.UKONY
      INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
    WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND PE.POCET <> 0) X
  INNER JOIN KLIENT K ON K.ID = X.KLIENT
  INNER JOIN UKON U ON U.ID = X.UKON
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  LEFT JOIN skupinaukonu S ON S.ID = U.SKUPINAUKONU
GROUP BY S.NAZEV, O.NAZEV, U.ID, U.NAZEV
UNION ALL
SELECT 'mimo evidenci', S.NAZEV, NULL, U.NAZEV, SU.POCET, SU.CENA, SU.NASMLOUVALI, SU.VYUZILI
FROM STAT_UKONY SU
  INNER JOIN UKON U ON U.ID = SU.UKON
  LEFT JOIN skupinaukonu S ON S.ID = U.SKUPINAUKONU
ORDER BY 1 DESC, 2, 3, 4
