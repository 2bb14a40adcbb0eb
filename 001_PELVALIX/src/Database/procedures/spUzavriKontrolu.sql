-- params: @zamekID
-- Closes the records (KONTROLA) up to the end of the day of the lock @zamekID (KONTROLA_ZAMEK): they are marked ZAMEK and
-- the record form no longer saves them.
UPDATE KONTROLA SET ZAMEK = 1
WHERE ZAMEK = 0 AND DATUM < (SELECT DATEADD(day, 1, Z.DATUM) FROM KONTROLA_ZAMEK Z WHERE Z.ID = @zamekID)
