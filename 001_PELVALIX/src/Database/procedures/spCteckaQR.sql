-- params: @DatumOd, @DatumDo
-- The scanned codes (rptCteckaQR, "Přehled nasnímaných QR kódů"): every reader scan (CTECKADATA) from @DatumOd through the
-- day @DatumDo: time, the code, where it was scanned (LAT, LNG), whether it is processed and the worker it is assigned to
-- (BC_STRID, see spCteckyPracovnici).
SELECT D.BC_TIMESTAMP AS BC_TIMESTAMP, D.BC_BARDATA AS BC_BARDATA, D.LAT AS LAT, D.LNG AS LNG, D.ZPRACOVANO AS ZPRACOVANO,
  PR.PRAJM AS PRAJM
FROM CTECKADATA D
  LEFT JOIN PRACOVNIK PR ON CAST(PR.ID AS varchar(12)) = D.BC_STRID
WHERE D.BC_TIMESTAMP >= @DatumOd AND D.BC_TIMESTAMP < DATEADD(day, 1, @DatumDo)
ORDER BY D.BC_TIMESTAMP, D.ID
