-- params: @zamekID
-- Cancels the lock of the care plans @zamekID (REVIZE_ZAMEK, the latest one): the plans after the lock before it (all,
-- when there is none) up to its day are open again, and the lock is removed.
UPDATE revize SET ZAMEK = 0
WHERE ZAMEK = 1 AND DATUM < (SELECT DATEADD(day, 1, Z.DATUM) FROM REVIZE_ZAMEK Z WHERE Z.ID = @zamekID)
  AND DATUM >= ISNULL((SELECT DATEADD(day, 1, MAX(Z.DATUM)) FROM REVIZE_ZAMEK Z
                       WHERE Z.DATUM < (SELECT Z2.DATUM FROM REVIZE_ZAMEK Z2 WHERE Z2.ID = @zamekID)), '1900-01-01')
DELETE FROM REVIZE_ZAMEK WHERE ID = @zamekID
