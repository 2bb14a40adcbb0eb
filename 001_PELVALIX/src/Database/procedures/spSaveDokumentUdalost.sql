-- params: @dokumentID, @offset, @lenght, @DOKUMENT
-- Stores a chunk of one of the documents of an event (DOKUMENTYUDALOST): @DOKUMENT (@lenght bytes) goes at the 0-based @offset, after the bytes already stored
-- before it (Dokumenty.UploadDokument_MSSQL empties DOKUMENT first and sends the file in order).
UPDATE DOKUMENTYUDALOST SET DOKUMENT = CAST(SUBSTRING(DOKUMENT, 1, @offset) + @DOKUMENT AS varbinary(max)) WHERE ID = @dokumentID
