-- params:
-- The record texts register (TypAgendy.KontrolyTexty): every prepared text of a record (KONTROLATEXT), its beginning and whether
-- it is the default one.
SELECT T.ID AS ID,
  T.NAZEV AS [Název],
  LEFT(T.TEXT, 30) AS [Text hodnocení],
  T.JE_VYCHOZI AS [Výchozí]
FROM KONTROLATEXT T
ORDER BY T.NAZEV
