-- params: @datumOd, @datumDo
-- Codes scanned per worker (rptCteckaPracovnikPocetKodu): the reader scans (CTECKADATA) from @datumOd through the day
-- @datumDo, counted per worker they are assigned to (BC_STRID, see spCteckyPracovnici); pairing codes not counted.
SELECT PR.PRAJM AS PRACOVNIK, COUNT(*) AS CELKEM
FROM CTECKADATA D
  INNER JOIN PRACOVNIK PR ON CAST(PR.ID AS varchar(12)) = D.BC_STRID
WHERE D.BC_TIMESTAMP >= @datumOd AND D.BC_TIMESTAMP < DATEADD(day, 1, @datumDo) AND D.BC_BARDATA NOT LIKE '%|P|%'
GROUP BY PR.PRAJM
ORDER BY PR.PRAJM
