-- params: @pracovnik
-- The worker card's schools (SKOLA) of the worker, the latest finished first.
SELECT S.ID AS ID, S.NAZEV AS [Škola], S.UKONCENO AS [Datum ukončení], S.POZNAMKA AS [Poznámka]
FROM SKOLA S
WHERE S.PRACOVNIK = @pracovnik
ORDER BY S.UKONCENO DESC, S.ID DESC
