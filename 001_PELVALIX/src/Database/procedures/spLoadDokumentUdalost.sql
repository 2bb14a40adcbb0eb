-- params: @dokumentID, @offset, @lenght
-- Reads a chunk of one of the documents of an event (DOKUMENTYUDALOST): @lenght bytes from the 1-based @offset (fewer at the end of the file).
SELECT CAST(SUBSTRING(D.DOKUMENT, @offset, @lenght) AS varbinary(max)) AS Dokument
FROM DOKUMENTYUDALOST D
WHERE D.ID = @dokumentID
