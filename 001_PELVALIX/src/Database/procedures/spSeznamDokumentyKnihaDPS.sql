-- params: @kniha
-- The documents of a sheltered-housing book entry (frmKnihaDPS), newest first.
SELECT D.ID AS ID, D.POPIS AS Popis, D.SOUBOR AS [Název], D.VELIKOST AS Velikost, D.VLOZENO AS [Datum_vložení]
FROM DOKUMENTYKNIHADPS D
WHERE D.KNIHADPS = @kniha
ORDER BY D.VLOZENO DESC
