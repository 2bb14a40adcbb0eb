-- params: @dokumentID, @offset, @lenght, @DOKUMENT
-- Writes a piece of a worker's document in Dokumenty's upload, which sends its pieces (@DOKUMENT, @lenght bytes) in order
-- from the 0-based @offset 0: the first replaces the stored document, each next one is appended to it.
IF @offset = 0
  UPDATE DOKUMENTYPRACOVNIK SET DOKUMENT = @DOKUMENT WHERE ID = @dokumentID
ELSE
  UPDATE DOKUMENTYPRACOVNIK SET DOKUMENT = DOKUMENT + @DOKUMENT WHERE ID = @dokumentID
