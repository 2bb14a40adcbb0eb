-- params: @zdrojOdprac, @datum
-- The bulk copy of shifts to another day (the shifts register's "Hromadně kopírovat", clsOdpracovano): each shift of the
-- comma-separated @zdrojOdprac is copied to the day @datum with its worker, times, note and plans (ODPRAC_KLIENT), open
-- (ZAMEK 0); returns the count of shifts made.
DECLARE @id int, @novy int, @pocet int, @posun int
SET @pocet = 0
SELECT @id = MIN(O.ID) FROM ODPRAC O WHERE ',' + ISNULL(@zdrojOdprac, '') + ',' LIKE '%,' + CAST(O.ID AS varchar(12)) + ',%'
WHILE @id IS NOT NULL
BEGIN
  SELECT @posun = DATEDIFF(day, O.DATUMOD, @datum) FROM ODPRAC O WHERE O.ID = @id
  INSERT INTO ODPRAC (PRACOVNIK, DATUMOD, DATUMDO, POZNAMKA, ZAMEK)
  SELECT O.PRACOVNIK, DATEADD(day, @posun, O.DATUMOD), DATEADD(day, @posun, O.DATUMDO), O.POZNAMKA, 0 FROM ODPRAC O WHERE O.ID = @id
  SET @novy = SCOPE_IDENTITY()
  INSERT INTO ODPRAC_KLIENT (ODPRAC, KLIENT, PORADI, CAST_DNE) SELECT @novy, OK.KLIENT, OK.PORADI, OK.CAST_DNE FROM ODPRAC_KLIENT OK WHERE OK.ODPRAC = @id
  SET @pocet = @pocet + 1
  SELECT @id = MIN(O.ID) FROM ODPRAC O WHERE ',' + ISNULL(@zdrojOdprac, '') + ',' LIKE '%,' + CAST(O.ID AS varchar(12)) + ',%' AND O.ID > @id
END
RETURN @pocet
