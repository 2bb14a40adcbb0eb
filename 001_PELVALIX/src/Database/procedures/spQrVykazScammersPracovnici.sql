-- params: @datumOd, @datumDo
-- The workers who scanned QR codes from @datumOd through the day @datumDo (frmVykazPracovnika › Podezřelé kódy offers them),
-- with the count of their scans.
-- A QR scan is a row of the mobile application's reader (CTECKADATA, CTECKA 999999 and above, as modQR.TestQR counts them):
-- BC_STRID the worker's ID, BC_BARDATA 'x|K<client ID>|U<service ID>' (as CTECKADATA.myKlient and myUkon read it),
-- BC_TIMESTAMP the time, LAT/LNG where it was scanned.
SELECT P.ID AS ID, P.PRAJM AS [Pracovník], P.OSCIS AS [Os. číslo], COUNT(*) AS [Počet QR]
FROM (SELECT D.ID AS ID, D.BC_TIMESTAMP AS CAS, D.LAT AS LAT, D.LNG AS LNG,
    CASE WHEN ISNUMERIC(D.BC_STRID) = 1 THEN CAST(D.BC_STRID AS int) END AS P_ID,
    CASE WHEN CHARINDEX('|K', D.BC_BARDATA) > 0 THEN CAST(LEFT(SUBSTRING(D.BC_BARDATA, CHARINDEX('|K', D.BC_BARDATA) + 2, 20),
      CHARINDEX('|', SUBSTRING(D.BC_BARDATA, CHARINDEX('|K', D.BC_BARDATA) + 2, 20) + '|') - 1) AS int) END AS K_ID,
    CASE WHEN CHARINDEX('|U', D.BC_BARDATA) > 0 THEN CAST(LEFT(SUBSTRING(D.BC_BARDATA, CHARINDEX('|U', D.BC_BARDATA) + 2, 20),
      CHARINDEX('|', SUBSTRING(D.BC_BARDATA, CHARINDEX('|U', D.BC_BARDATA) + 2, 20) + '|') - 1) AS int) END AS U_ID
  FROM CTECKADATA D
  WHERE D.CTECKA >= 999999) Q
  INNER JOIN PRACOVNIK P ON P.ID = Q.P_ID
WHERE Q.CAS >= @datumOd AND Q.CAS < DATEADD(day, 1, @datumDo)
GROUP BY P.ID, P.PRAJM, P.OSCIS, P.PRIJMENI, P.JMENO
ORDER BY P.PRIJMENI, P.JMENO
