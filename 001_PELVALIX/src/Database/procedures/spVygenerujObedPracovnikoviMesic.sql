-- params: @DatumOd, @DatumDo, @Pracovnik, @CenaObedaVs, @CenaObedaNe
-- Prepares a worker's meals calendar (frmKalendarP): each day from @DatumOd through @DatumDo that has no row of his (OBEDYP)
-- gets one, not ordered (POCET 0), at his price of that day (CENAOBEDAVS on a weekday, CENAOBEDANE at the weekend, else
-- @CenaObedaVs / @CenaObedaNe), with his meal type and route (PRACOVNIK.CISOBEDA, PRACOVISTE).
DECLARE @Datum datetime
SET @Datum = DATEADD(day, DATEDIFF(day, 0, @DatumOd), 0)
WHILE @Datum <= @DatumDo
BEGIN
  IF NOT EXISTS (SELECT O.ID FROM OBEDYP O WHERE O.PRACOVNIK = @Pracovnik AND O.DATUM >= @Datum AND O.DATUM < DATEADD(day, 1, @Datum))
    INSERT INTO OBEDYP (DATUM, PRACOVNIK, POCET, CENAOBEDA, CISOBEDA, TRASA)
    SELECT @Datum, P.ID, 0, CASE WHEN DATEPART(weekday, @Datum) IN (1, 7) THEN ISNULL(P.CENAOBEDANE, @CenaObedaNe) ELSE ISNULL(P.CENAOBEDAVS, @CenaObedaVs) END, P.CISOBEDA, P.PRACOVISTE FROM PRACOVNIK P WHERE P.ID = @Pracovnik
  SET @Datum = DATEADD(day, 1, @Datum)
END
