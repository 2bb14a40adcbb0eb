-- params: @klient
-- The client card's documents tab: the client's documents, newest first.
SELECT D.ID AS ID, D.POPIS AS Popis, D.SOUBOR AS [Název], D.VELIKOST AS Velikost, D.VLOZENO AS [Datum vložení]
FROM DOKUMENTYKLIENT D
WHERE D.KLIENT = @klient
ORDER BY D.VLOZENO DESC
