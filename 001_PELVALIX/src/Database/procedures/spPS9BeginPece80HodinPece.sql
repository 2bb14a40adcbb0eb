-- params: @DatumOd, @DatumDo, @klient
-- frmPece80Hodin's care grid: the care of the client @klient that spPS9BeginPece80HodinKlienti counts (recorded from @DatumOd
-- through @DatumDo in the services counted in hours that are not optional), one row per record with a count: the day, hours,
-- price per hour, the service's name and colour and the contract service (UKONY_ID) its calendar opens.
SELECT PE.DATUM AS DATUM, PE.POCET AS POCET, PE.CENAUKONU AS CENAUKONU, U.NAZEV AS NAZEV, U.BARVA AS BARVA, Y.ID AS UKONY_ID
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN UKON U ON U.ID = Y.UKON
WHERE R.KLIENT = @klient AND PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, DATEDIFF(day, 0, @DatumDo) + 1, 0) AND PE.POCET > 0
  AND U.JEDNOTKA LIKE '%hod%' AND U.FAKULTATIVNI = 0
ORDER BY PE.DATUM, U.NAZEV
