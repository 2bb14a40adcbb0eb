-- params: @datumOd, @datumDo, @filtr
-- The record history (TypAgendy.HistorieZaznamu): the edits logged in LOG_ZAZNAM (modLog) from @datumOd through the day
-- @datumDo (an empty bound does not limit), newest first, at most @filtr of them (0: all); the action in words as the
-- register's icons name it (vložení, úprava, smazání).
SELECT TOP (CASE WHEN @filtr > 0 THEN @filtr ELSE 2147483647 END)
  L.ID AS ID,
  L.UZIVATEL AS [Uživatelské jméno],
  L.DATUM AS [Datum],
  L.ENTITA AS [Entita],
  L.ENTITA_ID AS [ID entity],
  CASE L.AKCE WHEN 'I' THEN 'vložení' WHEN 'U' THEN 'úprava' WHEN 'D' THEN 'smazání' ELSE 'jiná' END AS [Akce],
  L.STRING AS [Popis],
  L.USER_MACHINE AS [Počítač]
FROM LOG_ZAZNAM L
WHERE (@datumOd IS NULL OR L.DATUM >= @datumOd)
  AND (@datumDo IS NULL OR L.DATUM < DATEADD(day, 1, @datumDo))
ORDER BY L.DATUM DESC, L.ID DESC
