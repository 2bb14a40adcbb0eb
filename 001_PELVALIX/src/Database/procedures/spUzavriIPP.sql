-- params: @zamekID
-- Closes the care plans (revize) drawn up to the end of the day of the lock @zamekID (REVIZE_ZAMEK): they are marked ZAMEK
-- and the plan wizard no longer edits them.
UPDATE revize SET ZAMEK = 1
WHERE ZAMEK = 0 AND DATUM < (SELECT DATEADD(day, 1, Z.DATUM) FROM REVIZE_ZAMEK Z WHERE Z.ID = @zamekID)
