-- params: @datumOd, @datumDo, @pecovatelka, @skupina1, @skupina2
-- A carer's visits for the reader visualisation (frmVizualizace): the care recorded (PECE with a count above 0) from
-- @datumOd through the day @datumDo whose carer (PECE.PECOVATELKA) is @pecovatelka, one row each: date, carer, the
-- service's abbreviation, name and groups (UKON.SKUPINA1/2; an empty @skupina1/@skupina2 takes every group), the client,
-- and the reader visits joined to it (CTECKAZPRACOVANI.PECE): their count and the earliest start and latest end.
SELECT PE.ID AS ID, PE.DATUM AS DATUM, PE.PECOVATELKA AS PECOVATELKA, PR.PRAJM AS PECOVATELKA_PRAJM, U.ZKRATKA AS ZKRATKA,
  U.NAZEV AS UKON, U.SKUPINA1 AS SKUPINA1, U.SKUPINA2 AS SKUPINA2, K.PRAJM AS KLIENT,
  (SELECT COUNT(*) FROM CTECKAZPRACOVANI Z WHERE Z.PECE = PE.ID) AS CTECKY_POCET,
  (SELECT MIN(Z.DATUMOD) FROM CTECKAZPRACOVANI Z WHERE Z.PECE = PE.ID) AS CTECKA_DATUMOD,
  (SELECT MAX(Z.DATUMDO) FROM CTECKAZPRACOVANI Z WHERE Z.PECE = PE.ID) AS CTECKA_DATUMDO
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  LEFT JOIN PRACOVNIK PR ON PR.ID = PE.PECOVATELKA
WHERE PE.PECOVATELKA = @pecovatelka AND PE.POCET > 0 AND PE.DATUM >= @datumOd AND PE.DATUM < DATEADD(day, 1, @datumDo)
  AND (ISNULL(@skupina1, '') = '' OR U.SKUPINA1 = @skupina1) AND (ISNULL(@skupina2, '') = '' OR U.SKUPINA2 = @skupina2)
ORDER BY PE.DATUM, K.PRIJMENI, K.JMENO
