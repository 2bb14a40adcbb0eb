-- params: @DatumOd, @DatumDo
-- Superfluous services (rptNadbytecne): the processed reader visits (CTECKAZPRACOVANI) begun from @DatumOd through the day
-- @DatumDo that found no service of the client's contract to be written to (UKONY empty: the client's contract has no such
-- service), one row per client and service.
SELECT DISTINCT K.PRAJM AS prajm, U.NAZEV AS nazev
FROM CTECKAZPRACOVANI Z
  INNER JOIN KLIENT K ON K.ID = Z.KLIENT
  INNER JOIN UKON U ON U.ID = Z.UKON
WHERE Z.UKONY IS NULL AND Z.DATUMOD >= @DatumOd AND Z.DATUMOD < DATEADD(day, 1, @DatumDo)
ORDER BY 1, 2
