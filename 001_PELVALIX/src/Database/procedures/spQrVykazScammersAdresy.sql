-- params: @datumOd, @datumDo
-- The clients scanned by QR (rptQRScammers) from @datumOd through the day @datumDo whose address has no position, so that
-- their scans cannot be checked by distance.
-- A QR scan is a row of the mobile application's reader (CTECKADATA, CTECKA 999999 and above, as modQR.TestQR counts them):
-- BC_STRID the worker's ID, BC_BARDATA 'x|K<client ID>|U<service ID>' (as CTECKADATA.myKlient and myUkon read it),
-- BC_TIMESTAMP the time, LAT/LNG where it was scanned.
SELECT K.PRAJM AS PRAJM, K.OSCIS AS OSCIS, K.ULICE AS ULICE, K.MESTO AS MESTO, K.PSC AS PSC
FROM KLIENT K
WHERE K.LAT IS NULL AND K.ID IN (SELECT Q.K_ID FROM (SELECT D.ID AS ID, D.BC_TIMESTAMP AS CAS, D.LAT AS LAT, D.LNG AS LNG,
    CASE WHEN ISNUMERIC(D.BC_STRID) = 1 THEN CAST(D.BC_STRID AS int) END AS P_ID,
    CASE WHEN CHARINDEX('|K', D.BC_BARDATA) > 0 THEN CAST(LEFT(SUBSTRING(D.BC_BARDATA, CHARINDEX('|K', D.BC_BARDATA) + 2, 20),
      CHARINDEX('|', SUBSTRING(D.BC_BARDATA, CHARINDEX('|K', D.BC_BARDATA) + 2, 20) + '|') - 1) AS int) END AS K_ID,
    CASE WHEN CHARINDEX('|U', D.BC_BARDATA) > 0 THEN CAST(LEFT(SUBSTRING(D.BC_BARDATA, CHARINDEX('|U', D.BC_BARDATA) + 2, 20),
      CHARINDEX('|', SUBSTRING(D.BC_BARDATA, CHARINDEX('|U', D.BC_BARDATA) + 2, 20) + '|') - 1) AS int) END AS U_ID
  FROM CTECKADATA D
  WHERE D.CTECKA >= 999999) Q WHERE Q.CAS >= @datumOd AND Q.CAS < DATEADD(day, 1, @datumDo))
ORDER BY K.PRIJMENI, K.JMENO
