-- params: @datumOd, @datumDo
-- The locks the care register (TypAgendy.Pece2023) marks its rows with (frmBeginKlient2 UpdateTabulkyPeceZamky): first the
-- clients with a care lock of their own (LOCK_KLIENT) that overlaps @datumOd..@datumDo, with its kind; then the locks of
-- all clients (LOCK) that overlap it, with their kind and period. Kinds: 0 all care, 1 meal services, 2 the others.
SELECT Z.KLIENT AS KLIENT, Z.TYPZAMKU AS TYPZAMKU
FROM LOCK_KLIENT Z
WHERE Z.DATUMOD <= @datumDo AND Z.DATUMDO >= @datumOd
SELECT Z.TYPZAMKU AS TYPZAMKU, Z.DATUMOD AS DATUMOD, Z.DATUMDO AS DATUMDO
FROM LOCK Z
WHERE Z.DATUMOD <= @datumDo AND Z.DATUMDO >= @datumOd
