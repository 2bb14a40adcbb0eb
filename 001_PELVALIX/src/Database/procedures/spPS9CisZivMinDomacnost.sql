-- params:
-- The subsistence minimum for the household register (TypAgendy.ZivMinDomacnost): the amount for each number of persons
-- (ZMDOMACNOST).
SELECT Z.ID AS ID,
  Z.CASTKA AS [Částka],
  Z.POCET AS [Počet]
FROM ZMDOMACNOST Z
ORDER BY Z.POCET
