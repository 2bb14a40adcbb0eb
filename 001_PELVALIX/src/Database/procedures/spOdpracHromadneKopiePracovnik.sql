-- params: @zdrojOdprac, @cilPracovnici
-- The bulk copy of shifts to other workers (clsOdpracovano.VytvorKopieViceDnuPracovnik): each shift of the comma-separated
-- @zdrojOdprac is copied, same day and times, note and plans (ODPRAC_KLIENT), to each worker of the comma-separated
-- @cilPracovnici, open (ZAMEK 0); returns the count of shifts made.
DECLARE @id int, @pracovnik int, @novy int, @pocet int
SET @pocet = 0
SELECT @id = MIN(O.ID) FROM ODPRAC O WHERE ',' + ISNULL(@zdrojOdprac, '') + ',' LIKE '%,' + CAST(O.ID AS varchar(12)) + ',%'
WHILE @id IS NOT NULL
BEGIN
  SELECT @pracovnik = MIN(P.ID) FROM PRACOVNIK P WHERE ',' + ISNULL(@cilPracovnici, '') + ',' LIKE '%,' + CAST(P.ID AS varchar(12)) + ',%'
  WHILE @pracovnik IS NOT NULL
  BEGIN
    INSERT INTO ODPRAC (PRACOVNIK, DATUMOD, DATUMDO, POZNAMKA, ZAMEK)
    SELECT @pracovnik, O.DATUMOD, O.DATUMDO, O.POZNAMKA, 0 FROM ODPRAC O WHERE O.ID = @id
    SET @novy = SCOPE_IDENTITY()
    INSERT INTO ODPRAC_KLIENT (ODPRAC, KLIENT, PORADI, CAST_DNE) SELECT @novy, OK.KLIENT, OK.PORADI, OK.CAST_DNE FROM ODPRAC_KLIENT OK WHERE OK.ODPRAC = @id
    SET @pocet = @pocet + 1
    SELECT @pracovnik = MIN(P.ID) FROM PRACOVNIK P WHERE ',' + ISNULL(@cilPracovnici, '') + ',' LIKE '%,' + CAST(P.ID AS varchar(12)) + ',%' AND P.ID > @pracovnik
  END
  SELECT @id = MIN(O.ID) FROM ODPRAC O WHERE ',' + ISNULL(@zdrojOdprac, '') + ',' LIKE '%,' + CAST(O.ID AS varchar(12)) + ',%' AND O.ID > @id
END
RETURN @pocet
