-- params:
-- The personal goals register (TypAgendy.OsobniCile): every prepared personal goal (OSOBNICILE) with its wording.
SELECT C.ID AS ID,
  C.NAZEV AS [Název],
  C.ZNENI AS [Znění cíle]
FROM OSOBNICILE C
ORDER BY C.NAZEV
