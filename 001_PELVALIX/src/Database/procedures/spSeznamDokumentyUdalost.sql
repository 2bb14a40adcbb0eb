-- params: @udalost
-- The documents of an event (frmUdalostUser, tab Dokumenty), newest first.
SELECT D.ID AS ID, D.POPIS AS [Popis dokumentu], D.SOUBOR AS [Název dokumentu], D.VELIKOST AS [Velikost (kB)], D.VLOZENO AS [Datum vložení]
FROM DOKUMENTYUDALOST D
WHERE D.UDALOST = @udalost
ORDER BY D.VLOZENO DESC
