-- params: @kategorie
-- The tasks of a category's form (frmUkonKategorie): every task (UKON) with ALLOWED 1 when the category holds it (UKONDOKATEGORIE).
SELECT CAST(CASE WHEN EXISTS (SELECT D.ID FROM UKONDOKATEGORIE D WHERE D.UKON = U.ID AND D.KATEGORIE = @kategorie) THEN 1 ELSE 0 END AS bit) AS ALLOWED,
  U.ID AS UKON,
  U.NAZEV AS NAZEV
FROM UKON U
ORDER BY U.NAZEV
