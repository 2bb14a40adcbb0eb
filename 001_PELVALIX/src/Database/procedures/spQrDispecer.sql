-- params: @interval
-- The QR dispatcher (frmDispecerQR): the QR scans of the last @interval seconds, the newest first, with the worker, the
-- client, his address and the service; then, as a second result, the checksum of the QR scans (dbo.fnCheckSumQr).
-- A QR scan is a row of the mobile application's reader (CTECKADATA, CTECKA 999999 and above, as modQR.TestQR counts them):
-- BC_STRID the worker's ID, BC_BARDATA 'x|K<client ID>|U<service ID>' (as CTECKADATA.myKlient and myUkon read it),
-- BC_TIMESTAMP the time, LAT/LNG where it was scanned.
SELECT Q.ID AS ID, Q.CAS AS CAS, Q.LAT AS LAT, Q.LNG AS LNG, P.ID AS P_ID, P.PRAJM AS P_PRAJM, P.OSCIS AS P_OSCIS,
  K.ID AS K_ID, K.PRAJM AS K_PRAJM, K.OSCIS AS K_OSCIS, K.ULICE AS K_ULICE, K.MESTO AS K_MESTO, U.NAZEV AS U_NAZEV, U.BARVA AS U_BARVA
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
WHERE Q.CAS >= DATEADD(second, -ISNULL(@interval, 0), GETDATE())
ORDER BY Q.CAS DESC, Q.ID DESC
SELECT dbo.fnCheckSumQr() AS CHECK_SUM
