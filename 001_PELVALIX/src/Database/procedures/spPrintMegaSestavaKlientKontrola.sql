-- params: @id
-- The full report's records: one row, the count of the client's records (KONTROLA) and the date and text of the latest one.
SELECT (SELECT COUNT(*) FROM KONTROLA KO WHERE KO.KLIENT = @id) AS POCET,
  (SELECT MAX(KO.DATUM) FROM KONTROLA KO WHERE KO.KLIENT = @id) AS DATUM,
  (SELECT TOP 1 KO.TEXT FROM KONTROLA KO WHERE KO.KLIENT = @id ORDER BY KO.DATUM DESC, KO.ID DESC) AS [TEXT]
