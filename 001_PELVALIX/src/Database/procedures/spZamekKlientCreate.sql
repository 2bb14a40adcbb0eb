-- params: @klienti, @datumOd, @datumDo, @typZamku
-- Locks the care of the marked clients of the care register ("lock the marked", @klienti comma-separated IDs) for
-- @datumOd..@datumDo with the kind @typZamku (TYPYZAMKU): each client without a lock of his own (LOCK_KLIENT) of that
-- period and kind gets one, and his lock history (LOCK_KLIENT_HISTORY, printed from his card) the new period. Returns
-- the clients locked now, then those that had such a lock already.
CREATE TABLE #nove (ID int, PRAJM nvarchar(36))
INSERT INTO #nove (ID, PRAJM)
SELECT K.ID, K.PRAJM
FROM KLIENT K
WHERE ',' + @klienti + ',' LIKE '%,' + CAST(K.ID AS varchar(12)) + ',%'
  AND NOT EXISTS (SELECT Z.ID FROM LOCK_KLIENT Z
                  WHERE Z.KLIENT = K.ID AND Z.DATUMOD = @datumOd AND Z.DATUMDO = @datumDo AND Z.TYPZAMKU = @typZamku)
INSERT INTO LOCK_KLIENT (KLIENT, DATUMOD, DATUMDO, TYPZAMKU)
SELECT ID, @datumOd, @datumDo, @typZamku FROM #nove
INSERT INTO LOCK_KLIENT_HISTORY (xuser, host, klient, old_from, old_to, new_from, new_to, changed, old_TYPZAMKU, new_TYPZAMKU)
SELECT SUSER_SNAME(), HOST_NAME(), ID, NULL, NULL, @datumOd, @datumDo, GETDATE(), NULL, @typZamku FROM #nove
SELECT ID, PRAJM FROM #nove ORDER BY PRAJM
SELECT K.ID AS ID, K.PRAJM AS PRAJM
FROM KLIENT K
WHERE ',' + @klienti + ',' LIKE '%,' + CAST(K.ID AS varchar(12)) + ',%' AND K.ID NOT IN (SELECT ID FROM #nove)
ORDER BY K.PRAJM
