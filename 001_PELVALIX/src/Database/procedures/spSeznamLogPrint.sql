-- params: @datumOd, @datumDo, @filtr
-- The print history (TypAgendy.HistorieTisku): the previews, prints and exports of reports logged in LOG_PRINT
-- (modLog.LogujReport) from @datumOd through the day @datumDo (an empty bound does not limit), newest first, at most
-- @filtr of them (0: all); the action in words.
SELECT TOP (CASE WHEN @filtr > 0 THEN @filtr ELSE 2147483647 END)
  L.ID AS ID,
  L.USERNAME AS [Uživatelské jméno],
  L.DATUM AS [Datum],
  CASE L.AKCE WHEN 'VIEW' THEN 'náhled' WHEN 'TISK' THEN 'tisk' WHEN 'PDF' THEN 'export do PDF'
    WHEN 'PDFS' THEN 'podepsané PDF' WHEN 'XLS' THEN 'export do Excelu' WHEN 'RTF' THEN 'export do RTF'
    WHEN 'TIFF' THEN 'export do TIFF' ELSE L.AKCE END AS [Akce],
  L.REPORT AS [Sestava],
  L.USER_MACHINE AS [Počítač]
FROM LOG_PRINT L
WHERE (@datumOd IS NULL OR L.DATUM >= @datumOd)
  AND (@datumDo IS NULL OR L.DATUM < DATEADD(day, 1, @datumDo))
ORDER BY L.DATUM DESC, L.ID DESC
