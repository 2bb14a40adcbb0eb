-- params: @datumOd, @datumDo
-- The carers of the reader visualisation's combo (frmVizualizace): the workers named as the carer of care recorded (PECE
-- with a count above 0) or of a reader visit (CTECKAZPRACOVANI) from @datumOd through the day @datumDo; ID and name.
SELECT PR.ID AS ID, PR.PRAJM AS PRAJM
FROM PRACOVNIK PR
WHERE EXISTS (SELECT PE.ID FROM PECE PE WHERE PE.PECOVATELKA = PR.ID AND PE.POCET > 0 AND PE.DATUM >= @datumOd AND PE.DATUM < DATEADD(day, 1, @datumDo))
  OR EXISTS (SELECT Z.ID FROM CTECKAZPRACOVANI Z WHERE Z.PRACOVNIK = PR.ID AND Z.DATUMOD >= @datumOd AND Z.DATUMOD < DATEADD(day, 1, @datumDo))
ORDER BY PR.PRIJMENI, PR.JMENO
