-- params: @DatumOd, @DatumDo, @Pracovnik, @CenaObedaVs, @CenaObedaNe
-- The worker's meal calendar (frmKalendarP): makes sure the worker @Pracovnik has a meal record (OBEDYP) for each day from
-- @DatumOd through @DatumDo; a missing day is added unbooked (count 0) with his meal type and price (his own, else
-- @CenaObedaVs on working days and @CenaObedaNe on weekends and holidays), for the calendar to tick.
DECLARE @Den datetime
SET @Den = @DatumOd
WHILE @Den <= @DatumDo
BEGIN
  IF NOT EXISTS (SELECT OP.ID FROM OBEDYP OP WHERE OP.PRACOVNIK = @Pracovnik AND OP.DATUM = @Den)
    INSERT INTO OBEDYP (PRACOVNIK, DATUM, POCET, CENAOBEDA, CISOBEDA)
    SELECT P.ID, @Den, 0,
      CASE WHEN dbo.fnJeSoNeSv(@Den) = 1 THEN ISNULL(P.CENAOBEDANE, @CenaObedaNe) ELSE ISNULL(P.CENAOBEDAVS, @CenaObedaVs) END, P.CISOBEDA
    FROM PRACOVNIK P
    WHERE P.ID = @Pracovnik
  SET @Den = DATEADD(day, 1, @Den)
END
