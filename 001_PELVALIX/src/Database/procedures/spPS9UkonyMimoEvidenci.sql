-- params:
-- The tasks outside the records (TypAgendy.UkonyMimoEvid, entered for the summary task statistics): every STAT_UKONY row with its
-- task's name.
SELECT S.ID AS ID,
  U.NAZEV AS [Úkon],
  S.POCET AS [Počet],
  S.CENA AS [Cena],
  S.NASMLOUVALI AS [Nasmlouvali],
  S.VYUZILI AS [Využili]
FROM STAT_UKONY S
  LEFT JOIN UKON U ON U.ID = S.UKON
ORDER BY U.NAZEV
