-- params: @zamekID
-- Cancels the lock of the records @zamekID (KONTROLA_ZAMEK, the latest one): the records after the lock before it (all,
-- when there is none) up to its day are open again, and the lock is removed.
UPDATE KONTROLA SET ZAMEK = 0
WHERE ZAMEK = 1 AND DATUM < (SELECT DATEADD(day, 1, Z.DATUM) FROM KONTROLA_ZAMEK Z WHERE Z.ID = @zamekID)
  AND DATUM >= ISNULL((SELECT DATEADD(day, 1, MAX(Z.DATUM)) FROM KONTROLA_ZAMEK Z
                       WHERE Z.DATUM < (SELECT Z2.DATUM FROM KONTROLA_ZAMEK Z2 WHERE Z2.ID = @zamekID)), '1900-01-01')
DELETE FROM KONTROLA_ZAMEK WHERE ID = @zamekID
