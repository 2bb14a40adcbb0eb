-- params:
-- The subsistence minimum for food register (TypAgendy.ZivMinVyziva): the amount for each age band (ZMVYZIVA, DOLNI to HORNI years).
SELECT Z.ID AS ID,
  Z.CASTKA AS [Částka],
  Z.DOLNI AS [Dolní],
  Z.HORNI AS [Horní]
FROM ZMVYZIVA Z
ORDER BY Z.DOLNI
