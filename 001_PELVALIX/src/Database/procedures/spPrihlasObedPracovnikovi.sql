-- params: @Datum, @Pracovnik, @CenaObedaVs, @CenaObedaNe
-- Books a meal for the worker @Pracovnik on @Datum (the meal sheet's tick): his meal record (OBEDYP) of that day gets a
-- count of 1 when it has none; without a record one is added with the worker's meal type and price (his own, else
-- @CenaObedaVs on working days and @CenaObedaNe on weekends and holidays).
UPDATE OBEDYP SET POCET = 1 WHERE PRACOVNIK = @Pracovnik AND DATUM = @Datum AND ISNULL(POCET, 0) = 0
IF NOT EXISTS (SELECT OP.ID FROM OBEDYP OP WHERE OP.PRACOVNIK = @Pracovnik AND OP.DATUM = @Datum)
  INSERT INTO OBEDYP (PRACOVNIK, DATUM, POCET, CENAOBEDA, CISOBEDA)
  SELECT P.ID, @Datum, 1,
    CASE WHEN dbo.fnJeSoNeSv(@Datum) = 1 THEN ISNULL(P.CENAOBEDANE, @CenaObedaNe) ELSE ISNULL(P.CENAOBEDAVS, @CenaObedaVs) END, P.CISOBEDA
  FROM PRACOVNIK P
  WHERE P.ID = @Pracovnik
