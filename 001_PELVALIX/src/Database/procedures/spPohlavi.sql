-- params: @datumod, @datumdo
-- "Pohlaví klientů" (rptPohlavi): per district (OKRSEK) the men (KLIENT.MUZ) and women among the clients with care (PECE,
-- POCET > 0) from @datumod through the day @datumdo.
SELECT O.NAZEV AS NAZEV, SUM(CASE WHEN K.MUZ = 1 THEN 1 ELSE 0 END) AS muzu, SUM(CASE WHEN K.MUZ = 1 THEN 0 ELSE 1 END) AS zen
FROM KLIENT K
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
WHERE K.ID IN (SELECT R.KLIENT FROM PECE PE
    INNER JOIN UKONY Y ON Y.ID = PE.UKONY
    INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  WHERE PE.DATUM >= @datumod AND PE.DATUM < DATEADD(day, 1, @datumdo) AND PE.POCET > 0)
GROUP BY O.NAZEV
ORDER BY O.NAZEV
