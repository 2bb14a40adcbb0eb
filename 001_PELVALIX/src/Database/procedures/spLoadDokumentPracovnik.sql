-- params: @dokumentID, @offset, @lenght
-- A piece of a worker's stored document (DOKUMENTYPRACOVNIK.DOKUMENT) for Dokumenty's download: @lenght bytes from the
-- 1-based @offset.
SELECT SUBSTRING(D.DOKUMENT, @offset, @lenght) AS Dokument
FROM DOKUMENTYPRACOVNIK D
WHERE D.ID = @dokumentID
