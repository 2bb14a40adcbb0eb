-- params:
-- The holidays register (TypAgendy.Svatky): every holiday (SVATKY) by date.
SELECT S.ID AS ID,
  S.DATUM AS [Datum],
  S.NAZEV AS [Název]
FROM SVATKY S
ORDER BY S.DATUM
