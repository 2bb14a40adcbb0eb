-- params: @klienti, @datumOd, @datumDo
-- Unlocks the care of the marked clients (@klienti, comma-separated IDs) in @datumOd..@datumDo: their own care locks
-- (LOCK_KLIENT) that lie in the period are removed, those reaching past it are cut back to the days outside it.
DELETE FROM LOCK_KLIENT
WHERE ',' + @klienti + ',' LIKE '%,' + CAST(KLIENT AS varchar(12)) + ',%' AND DATUMOD >= @datumOd AND DATUMDO <= @datumDo
UPDATE LOCK_KLIENT SET DATUMDO = DATEADD(day, -1, @datumOd)
WHERE ',' + @klienti + ',' LIKE '%,' + CAST(KLIENT AS varchar(12)) + ',%' AND DATUMOD < @datumOd AND DATUMDO >= @datumOd
UPDATE LOCK_KLIENT SET DATUMOD = DATEADD(day, 1, @datumDo)
WHERE ',' + @klienti + ',' LIKE '%,' + CAST(KLIENT AS varchar(12)) + ',%' AND DATUMOD <= @datumDo AND DATUMDO > @datumDo
