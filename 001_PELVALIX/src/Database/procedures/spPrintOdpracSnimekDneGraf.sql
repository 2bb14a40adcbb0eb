-- params: @Datum, @pracovnik
-- A worker's day in a chart (rptSnimekDneGraf): per service, the hours (a service counted in hours by its count, another by
-- its count × the contract's minutes CAS) and the price of the care he recorded (PECE.PECOVATELKA) on the day @Datum, and
-- 'Nečinnost', the hours of his shifts (ODPRAC) that day left over.
DECLARE @Den datetime
SET @Den = DATEADD(day, DATEDIFF(day, 0, @Datum), 0)
SELECT X.NAZEV, X.DLOUHYNAZEV, X.BARVA, CAST(X.HODIN AS smallmoney) AS HODIN, CAST(X.CENA AS money) AS CENA
FROM (SELECT CAST(ISNULL(NULLIF(U.ZKRATKA, ''), LEFT(U.NAZEV, 35)) AS nvarchar(35)) AS NAZEV, U.NAZEV AS DLOUHYNAZEV, U.BARVA AS BARVA,
    CAST(SUM(CASE WHEN U.JEDNOTKA LIKE 'hod%' THEN PE.POCET ELSE PE.POCET * ISNULL(Y.CAS, ISNULL(U.CAS, 0)) / 60.0 END) AS smallmoney) AS HODIN,
    CAST(SUM(PE.POCET * ISNULL(PE.CENAUKONU, 0)) AS money) AS CENA, 0 AS PORADI
  FROM PECE PE
    INNER JOIN UKONY Y ON Y.ID = PE.UKONY
    INNER JOIN UKON U ON U.ID = Y.UKON
  WHERE PE.PECOVATELKA = @pracovnik AND PE.DATUM >= @Den AND PE.DATUM < DATEADD(day, 1, @Den)
  GROUP BY U.ZKRATKA, U.NAZEV, U.BARVA
  UNION ALL
  SELECT CAST('Nečinnost' AS nvarchar(35)), 'Nečinnost', NULL,
    CAST(S.HODIN - ISNULL((SELECT SUM(CASE WHEN U.JEDNOTKA LIKE 'hod%' THEN PE.POCET ELSE PE.POCET * ISNULL(Y.CAS, ISNULL(U.CAS, 0)) / 60.0 END)
      FROM PECE PE INNER JOIN UKONY Y ON Y.ID = PE.UKONY INNER JOIN UKON U ON U.ID = Y.UKON
      WHERE PE.PECOVATELKA = @pracovnik AND PE.DATUM >= @Den AND PE.DATUM < DATEADD(day, 1, @Den)), 0) AS smallmoney),
    CAST(0 AS money), 1
  FROM (SELECT SUM(DATEDIFF(minute, O.DATUMOD, O.DATUMDO)) / 60.0 AS HODIN FROM ODPRAC O
    WHERE O.PRACOVNIK = @pracovnik AND O.DATUMOD >= @Den AND O.DATUMOD < DATEADD(day, 1, @Den)) S
  WHERE S.HODIN > 0) X
WHERE X.HODIN > 0
ORDER BY X.PORADI, X.HODIN DESC
