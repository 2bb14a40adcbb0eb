-- params: @datumOd, @datumDo, @SeznamID, @SeznamAll
-- The suspicious QR scans (frmVykazPracovnika › Podezřelé kódy, rptQRScammers) from @datumOd through the day @datumDo of the
-- workers of the comma-separated @SeznamID (@SeznamAll 1: of every worker): those scanned more than 500 m from the client's
-- position, with the distance (VZDALENOST, metres).
-- A QR scan is a row of the mobile application's reader (CTECKADATA, CTECKA 999999 and above, as modQR.TestQR counts them):
-- BC_STRID the worker's ID, BC_BARDATA 'x|K<client ID>|U<service ID>' (as CTECKADATA.myKlient and myUkon read it),
-- BC_TIMESTAMP the time, LAT/LNG where it was scanned.
SELECT Q.CAS AS CAS, P.ID AS P_ID, P.PRAJM AS P_PRAJM, P.OSCIS AS P_OSCIS, K.ID AS K_ID, K.PRAJM AS K_PRAJM, K.OSCIS AS K_OSCIS,
  K.ULICE AS K_ULICE, K.MESTO AS K_MESTO, K.PSC AS K_PSC, U.NAZEV AS U_NAZEV, CASE WHEN Q.LAT IS NOT NULL AND K.LAT IS NOT NULL THEN CAST(6371000 * SQRT(POWER(RADIANS(Q.LAT - K.LAT), 2) + POWER(RADIANS(Q.LNG - K.LNG) * COS(RADIANS((Q.LAT + K.LAT) / 2)), 2)) AS float) END AS VZDALENOST
FROM (SELECT D.ID AS ID, D.BC_TIMESTAMP AS CAS, D.LAT AS LAT, D.LNG AS LNG,
    CASE WHEN ISNUMERIC(D.BC_STRID) = 1 THEN CAST(D.BC_STRID AS int) END AS P_ID,
    CASE WHEN CHARINDEX('|K', D.BC_BARDATA) > 0 THEN CAST(LEFT(SUBSTRING(D.BC_BARDATA, CHARINDEX('|K', D.BC_BARDATA) + 2, 20),
      CHARINDEX('|', SUBSTRING(D.BC_BARDATA, CHARINDEX('|K', D.BC_BARDATA) + 2, 20) + '|') - 1) AS int) END AS K_ID,
    CASE WHEN CHARINDEX('|U', D.BC_BARDATA) > 0 THEN CAST(LEFT(SUBSTRING(D.BC_BARDATA, CHARINDEX('|U', D.BC_BARDATA) + 2, 20),
      CHARINDEX('|', SUBSTRING(D.BC_BARDATA, CHARINDEX('|U', D.BC_BARDATA) + 2, 20) + '|') - 1) AS int) END AS U_ID
  FROM CTECKADATA D
  WHERE D.CTECKA >= 999999) Q
  INNER JOIN PRACOVNIK P ON P.ID = Q.P_ID
  LEFT JOIN KLIENT K ON K.ID = Q.K_ID
  LEFT JOIN UKON U ON U.ID = Q.U_ID
WHERE Q.CAS >= @datumOd AND Q.CAS < DATEADD(day, 1, @datumDo)
  AND (@SeznamAll = 1 OR ',' + ISNULL(@SeznamID, '') + ',' LIKE '%,' + CAST(P.ID AS varchar(12)) + ',%')
  AND Q.LAT IS NOT NULL AND K.LAT IS NOT NULL AND CASE WHEN Q.LAT IS NOT NULL AND K.LAT IS NOT NULL THEN CAST(6371000 * SQRT(POWER(RADIANS(Q.LAT - K.LAT), 2) + POWER(RADIANS(Q.LNG - K.LNG) * COS(RADIANS((Q.LAT + K.LAT) / 2)), 2)) AS float) END > 500
ORDER BY P.PRIJMENI, P.JMENO, Q.CAS
