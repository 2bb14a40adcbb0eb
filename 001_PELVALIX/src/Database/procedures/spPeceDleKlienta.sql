-- params: @datumOd, @datumDo, @klient, @skupina1, @skupina2
-- A client's visits for the client visualisation (frmVizualizaceKlient): the care recorded (PECE with a count above 0) for
-- the client @klient from @datumOd through the day @datumDo, one row each, as spPeceKlienti gives them (date, carer,
-- service, groups, client) with the client's ID.
SELECT PE.ID AS ID, PE.DATUM AS DATUM, PE.PECOVATELKA AS PECOVATELKA, PR.PRAJM AS PECOVATELKA_PRAJM, U.ZKRATKA AS ZKRATKA,
  U.NAZEV AS UKON, U.SKUPINA1 AS SKUPINA1, U.SKUPINA2 AS SKUPINA2, K.ID AS KLIENT_ID, K.PRAJM AS KLIENT,
  (SELECT COUNT(*) FROM CTECKAZPRACOVANI Z WHERE Z.PECE = PE.ID) AS CTECKY_POCET,
  (SELECT MIN(Z.DATUMOD) FROM CTECKAZPRACOVANI Z WHERE Z.PECE = PE.ID) AS CTECKA_DATUMOD,
  (SELECT MAX(Z.DATUMDO) FROM CTECKAZPRACOVANI Z WHERE Z.PECE = PE.ID) AS CTECKA_DATUMDO
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  LEFT JOIN PRACOVNIK PR ON PR.ID = PE.PECOVATELKA
WHERE K.ID = @klient AND PE.POCET > 0 AND PE.DATUM >= @datumOd AND PE.DATUM < DATEADD(day, 1, @datumDo)
  AND (ISNULL(@skupina1, '') = '' OR U.SKUPINA1 = @skupina1) AND (ISNULL(@skupina2, '') = '' OR U.SKUPINA2 = @skupina2)
ORDER BY PE.DATUM
