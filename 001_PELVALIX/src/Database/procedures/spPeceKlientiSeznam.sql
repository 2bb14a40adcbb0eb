-- params: @datumOd, @datumDo
-- The clients of the client visualisation's combo (frmVizualizaceKlient): the clients with care recorded (PECE with a count
-- above 0) from @datumOd through the day @datumDo; ID and name.
SELECT K.ID AS ID, K.PRAJM AS PRAJM
FROM KLIENT K
WHERE EXISTS (SELECT PE.ID FROM PECE PE INNER JOIN UKONY Y ON Y.ID = PE.UKONY INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  WHERE R.KLIENT = K.ID AND PE.POCET > 0 AND PE.DATUM >= @datumOd AND PE.DATUM < DATEADD(day, 1, @datumDo))
ORDER BY K.PRIJMENI, K.JMENO
