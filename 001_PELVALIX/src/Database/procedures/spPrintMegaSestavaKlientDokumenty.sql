-- params: @id
-- The full report's documents: the client's documents, newest first.
SELECT D.POPIS AS POPIS, D.SOUBOR AS NAZEV, D.VELIKOST AS VELIKOST, D.VLOZENO AS DATUM
FROM DOKUMENTYKLIENT D
WHERE D.KLIENT = @id
ORDER BY D.VLOZENO DESC
