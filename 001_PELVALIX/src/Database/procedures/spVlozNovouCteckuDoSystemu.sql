-- params: @DeviceID
-- Enters a reader met for the first time while pairing it (clsCtecka.Pair): a CTECKA row with its device number @DeviceID,
-- connected now, unless the reader is there already.
IF NOT EXISTS (SELECT C.ID FROM CTECKA C WHERE C.DeviceID = @DeviceID)
BEGIN
  INSERT INTO CTECKA (DeviceID, PosledniPripojeni) VALUES (@DeviceID, GETDATE())
END
