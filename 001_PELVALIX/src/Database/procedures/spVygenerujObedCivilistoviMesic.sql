-- params: @DatumOd, @DatumDo, @Civilista, @CenaObedaVs, @CenaObedaNe
-- The outside diner's meal calendar (frmKalendarC): makes sure the diner @Civilista has a meal record (OBEDYC) for each day
-- from @DatumOd through @DatumDo; a missing day is added unbooked (count 0) with his route, meal type and price (his own,
-- else @CenaObedaVs on working days and @CenaObedaNe on weekends and holidays), for the calendar to tick.
DECLARE @Den datetime
SET @Den = @DatumOd
WHILE @Den <= @DatumDo
BEGIN
  IF NOT EXISTS (SELECT OC.ID FROM OBEDYC OC WHERE OC.CIVILISTA = @Civilista AND OC.DATUM = @Den)
    INSERT INTO OBEDYC (CIVILISTA, DATUM, POCET, CENAOBEDA, CISOBEDA, TRASA)
    SELECT C.ID, @Den, 0,
      CASE WHEN dbo.fnJeSoNeSv(@Den) = 1 THEN ISNULL(C.CENAOBEDANE, @CenaObedaNe) ELSE ISNULL(C.CENAOBEDAVS, @CenaObedaVs) END, C.CISOBEDA, C.TRASA
    FROM CIVILISTA C
    WHERE C.ID = @Civilista
  SET @Den = DATEADD(day, 1, @Den)
END
