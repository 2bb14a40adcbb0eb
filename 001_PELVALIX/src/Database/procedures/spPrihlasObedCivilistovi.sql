-- params: @Datum, @Civilista, @CenaObedaVs, @CenaObedaNe
-- Books a meal for the outside diner @Civilista on @Datum (the meal sheet's tick): his meal record (OBEDYC) of that day
-- gets a count of 1 when it has none; without a record one is added with his route, meal type and price (his own, else
-- @CenaObedaVs on working days and @CenaObedaNe on weekends and holidays).
UPDATE OBEDYC SET POCET = 1 WHERE CIVILISTA = @Civilista AND DATUM = @Datum AND ISNULL(POCET, 0) = 0
IF NOT EXISTS (SELECT OC.ID FROM OBEDYC OC WHERE OC.CIVILISTA = @Civilista AND OC.DATUM = @Datum)
  INSERT INTO OBEDYC (CIVILISTA, DATUM, POCET, CENAOBEDA, CISOBEDA, TRASA)
  SELECT C.ID, @Datum, 1,
    CASE WHEN dbo.fnJeSoNeSv(@Datum) = 1 THEN ISNULL(C.CENAOBEDANE, @CenaObedaNe) ELSE ISNULL(C.CENAOBEDAVS, @CenaObedaVs) END, C.CISOBEDA, C.TRASA
  FROM CIVILISTA C
  WHERE C.ID = @Civilista
