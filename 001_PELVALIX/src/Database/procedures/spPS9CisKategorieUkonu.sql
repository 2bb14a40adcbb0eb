-- params:
-- The task categories register (TypAgendy.KategorieUkonu): every category (UKON_KATEGORIE) with the count of tasks put in it
-- (UKONDOKATEGORIE).
SELECT C.ID AS ID,
  C.NAZEV AS [Název],
  (SELECT COUNT(*) FROM UKONDOKATEGORIE D WHERE D.KATEGORIE = C.ID) AS [Úkonů]
FROM UKON_KATEGORIE C
ORDER BY C.NAZEV
