-- params: @Mesic, @Rok
-- "Předpokládat" of the workers' meal sheet: books a meal (OBEDYP, count 1) on each working day of @Mesic/@Rok (not
-- weekends or holidays) for every current worker who takes meals (PRACOVNIK.AKTUALNI, MAOBEDY), with his meal type and
-- price (his own, else the meal type's price for workers); days he already has a record of are left as they are.
DECLARE @Den datetime, @Konec datetime
SET @Den = CAST(CAST(@Rok AS varchar(4)) + RIGHT('0' + CAST(@Mesic AS varchar(2)), 2) + '01' AS datetime)
SET @Konec = DATEADD(month, 1, @Den)
WHILE @Den < @Konec
BEGIN
  IF dbo.fnJeSoNeSv(@Den) = 0
    INSERT INTO OBEDYP (PRACOVNIK, DATUM, POCET, CENAOBEDA, CISOBEDA)
    SELECT P.ID, @Den, 1, ISNULL(P.CENAOBEDAVS, C.CENAOBEDAP), P.CISOBEDA
    FROM PRACOVNIK P
      LEFT JOIN CISOBEDA C ON C.ID = P.CISOBEDA
    WHERE P.AKTUALNI = 1 AND P.MAOBEDY = 1
      AND NOT EXISTS (SELECT OP.ID FROM OBEDYP OP WHERE OP.PRACOVNIK = P.ID AND OP.DATUM = @Den)
  SET @Den = DATEADD(day, 1, @Den)
END
