-- params:
-- The target groups register (TypAgendy.CiloveSkupiny): every OKPCILOVA.
SELECT C.ID AS ID,
  C.NAZEV AS [Název],
  C.NABIZET AS [Nabízet],
  C.VYCHOZI AS [Výchozí]
FROM OKPCILOVA C
ORDER BY C.NAZEV
