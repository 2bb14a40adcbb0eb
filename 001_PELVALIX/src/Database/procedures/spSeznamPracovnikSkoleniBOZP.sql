-- params: @pracovnik
-- The worker card's safety trainings (SKOLENI, BOZP) of the worker, the latest finished first.
SELECT S.ID AS ID, S.NAZEV AS [Název], S.UKONCENO AS [Ukončeno dne], S.POZNAMKA AS [Poznámka]
FROM SKOLENI S
WHERE S.PRACOVNIK = @pracovnik
ORDER BY S.UKONCENO DESC, S.ID DESC
