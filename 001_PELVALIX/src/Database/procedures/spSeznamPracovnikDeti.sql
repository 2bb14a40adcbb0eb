-- params: @pracovnik
-- The worker card's children (DETI) of the worker, the eldest first.
SELECT D.ID AS ID, D.PRIJMENI AS [Příjmení], D.JMENO AS [Jméno], D.NAROZENDNE AS [Datum narození], D.POZNAMKA AS [Poznámka]
FROM DETI D
WHERE D.PRACOVNIK = @pracovnik
ORDER BY D.NAROZENDNE, D.ID
