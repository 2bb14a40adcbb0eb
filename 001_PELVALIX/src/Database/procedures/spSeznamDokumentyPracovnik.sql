-- params: @pracovnik
-- The worker card's documents tab: the worker's stored documents (DOKUMENTYPRACOVNIK), the newest first.
SELECT D.ID AS ID, D.POPIS AS [Popis], D.SOUBOR AS [Název], D.VELIKOST AS [Velikost], D.VLOZENO AS [Datum vložení]
FROM DOKUMENTYPRACOVNIK D
WHERE D.PRACOVNIK = @pracovnik
ORDER BY D.VLOZENO DESC, D.ID DESC
