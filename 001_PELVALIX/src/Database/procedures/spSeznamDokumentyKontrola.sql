-- params: @kontrola
-- The documents of a record (frmKontrola), newest first.
SELECT D.ID AS ID, D.POPIS AS Popis, D.SOUBOR AS [Název], D.VELIKOST AS Velikost, D.VLOZENO AS [Datum vložení]
FROM DOKUMENTYKONTROLA D
WHERE D.KONTROLA = @kontrola
ORDER BY D.VLOZENO DESC
