-- params: @Datum, @Pracovnik, @CenaObedaVs, @CenaObedaNe
-- Orders a meal for the worker @Pracovnik on the day @Datum (the workers' meals board): his row of the day (OBEDYP) gets
-- POCET 1, or a new row is made at his price (CENAOBEDAVS on a weekday, CENAOBEDANE at the weekend, else @CenaObedaVs /
-- @CenaObedaNe), with his meal type and route (PRACOVNIK.CISOBEDA, PRACOVISTE).
IF EXISTS (SELECT O.ID FROM OBEDYP O WHERE O.PRACOVNIK = @Pracovnik AND O.DATUM >= DATEADD(day, DATEDIFF(day, 0, @Datum), 0) AND O.DATUM < DATEADD(day, DATEDIFF(day, 0, @Datum) + 1, 0))
  UPDATE OBEDYP SET POCET = 1
  WHERE PRACOVNIK = @Pracovnik AND DATUM >= DATEADD(day, DATEDIFF(day, 0, @Datum), 0) AND DATUM < DATEADD(day, DATEDIFF(day, 0, @Datum) + 1, 0)
ELSE
  INSERT INTO OBEDYP (DATUM, PRACOVNIK, POCET, CENAOBEDA, CISOBEDA, TRASA)
  SELECT DATEADD(day, DATEDIFF(day, 0, @Datum), 0), P.ID, 1, CASE WHEN DATEPART(weekday, @Datum) IN (1, 7) THEN ISNULL(P.CENAOBEDANE, @CenaObedaNe) ELSE ISNULL(P.CENAOBEDAVS, @CenaObedaVs) END, P.CISOBEDA, P.PRACOVISTE FROM PRACOVNIK P WHERE P.ID = @Pracovnik
