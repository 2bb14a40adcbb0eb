-- params: @vzdelavani
-- The participants of a training activity (frmVzdelavani): its VZDELAVANI_PRACOVNIK rows with the worker's name, number
-- and colour.
SELECT VP.ID AS ID, P.ID AS PRACOVNIK_ID, P.PRAJM AS [Pracovník], P.OSCIS AS [Osobní číslo], P.BARVA AS PRACOVNIK_BARVA
FROM VZDELAVANI_PRACOVNIK VP
  INNER JOIN PRACOVNIK P ON P.ID = VP.PRACOVNIK
WHERE VP.VZDELAVANI = @vzdelavani
ORDER BY P.PRIJMENI, P.JMENO
