-- params: @datum, @pracovnik
-- The worker activity report (frmVykazPracovnika): the QR scans of the day @datum, of the worker @pracovnik (0 or empty:
-- every worker), in time order, with the worker, the client and his address and position, the service, and VZDALENOST,
-- the metres between where it was scanned and the client's position (none when either is unknown). STAV colours the time:
-- green within 500 m of the client, red farther, orange when the distance is unknown.
-- A QR scan is a row of the mobile application's reader (CTECKADATA, CTECKA 999999 and above, as modQR.TestQR counts them):
-- BC_STRID the worker's ID, BC_BARDATA 'x|K<client ID>|U<service ID>' (as CTECKADATA.myKlient and myUkon read it),
-- BC_TIMESTAMP the time, LAT/LNG where it was scanned.
SELECT Q.ID AS ID, Q.CAS AS CAS, Q.LAT AS LAT, Q.LNG AS LNG, P.ID AS P_ID, P.PRAJM AS P_PRAJM, P.OSCIS AS P_OSCIS,
  K.ID AS K_ID, K.PRAJM AS K_PRAJM, K.OSCIS AS K_OSCIS, K.ULICE AS K_ULICE, K.MESTO AS K_MESTO, K.PSC AS K_PSC, K.LAT AS K_LAT, K.LNG AS K_LNG,
  U.NAZEV AS U_NAZEV, U.BARVA AS U_BARVA,
  CASE WHEN Q.LAT IS NULL OR K.LAT IS NULL THEN -866251 WHEN CASE WHEN Q.LAT IS NOT NULL AND K.LAT IS NOT NULL THEN CAST(6371000 * SQRT(POWER(RADIANS(Q.LAT - K.LAT), 2) + POWER(RADIANS(Q.LNG - K.LNG) * COS(RADIANS((Q.LAT + K.LAT) / 2)), 2)) AS float) END <= 500 THEN -16726528 ELSE -3014656 END AS STAV,
  CASE WHEN Q.LAT IS NOT NULL AND K.LAT IS NOT NULL THEN CAST(6371000 * SQRT(POWER(RADIANS(Q.LAT - K.LAT), 2) + POWER(RADIANS(Q.LNG - K.LNG) * COS(RADIANS((Q.LAT + K.LAT) / 2)), 2)) AS float) END AS VZDALENOST, P.BARVA AS PRACOVNIK_BARVA
FROM (SELECT D.ID AS ID, D.BC_TIMESTAMP AS CAS, D.LAT AS LAT, D.LNG AS LNG,
    CASE WHEN ISNUMERIC(D.BC_STRID) = 1 THEN CAST(D.BC_STRID AS int) END AS P_ID,
    CASE WHEN CHARINDEX('|K', D.BC_BARDATA) > 0 THEN CAST(LEFT(SUBSTRING(D.BC_BARDATA, CHARINDEX('|K', D.BC_BARDATA) + 2, 20),
      CHARINDEX('|', SUBSTRING(D.BC_BARDATA, CHARINDEX('|K', D.BC_BARDATA) + 2, 20) + '|') - 1) AS int) END AS K_ID,
    CASE WHEN CHARINDEX('|U', D.BC_BARDATA) > 0 THEN CAST(LEFT(SUBSTRING(D.BC_BARDATA, CHARINDEX('|U', D.BC_BARDATA) + 2, 20),
      CHARINDEX('|', SUBSTRING(D.BC_BARDATA, CHARINDEX('|U', D.BC_BARDATA) + 2, 20) + '|') - 1) AS int) END AS U_ID
  FROM CTECKADATA D
  WHERE D.CTECKA >= 999999) Q
  LEFT JOIN PRACOVNIK P ON P.ID = Q.P_ID
  LEFT JOIN KLIENT K ON K.ID = Q.K_ID
  LEFT JOIN UKON U ON U.ID = Q.U_ID
WHERE Q.CAS >= DATEADD(day, DATEDIFF(day, 0, @datum), 0) AND Q.CAS < DATEADD(day, DATEDIFF(day, 0, @datum) + 1, 0)
  AND (ISNULL(@pracovnik, 0) = 0 OR Q.P_ID = @pracovnik)
ORDER BY Q.CAS, Q.ID
