-- params: @Mesic, @Rok
-- "Předpokládat" of the outside diners' meal sheet: books a meal (OBEDYC, count 1) on each working day of @Mesic/@Rok (not
-- weekends or holidays) for every current outside diner (CIVILISTA.AKTUALNI), with his route, meal type and price (his own,
-- else the meal type's price for outside diners); days he already has a record of are left as they are.
DECLARE @Den datetime, @Konec datetime
SET @Den = CAST(CAST(@Rok AS varchar(4)) + RIGHT('0' + CAST(@Mesic AS varchar(2)), 2) + '01' AS datetime)
SET @Konec = DATEADD(month, 1, @Den)
WHILE @Den < @Konec
BEGIN
  IF dbo.fnJeSoNeSv(@Den) = 0
    INSERT INTO OBEDYC (CIVILISTA, DATUM, POCET, CENAOBEDA, CISOBEDA, TRASA)
    SELECT C.ID, @Den, 1, ISNULL(C.CENAOBEDAVS, T.CENAOBEDAC), C.CISOBEDA, C.TRASA
    FROM CIVILISTA C
      LEFT JOIN CISOBEDA T ON T.ID = C.CISOBEDA
    WHERE C.AKTUALNI = 1
      AND NOT EXISTS (SELECT OC.ID FROM OBEDYC OC WHERE OC.CIVILISTA = C.ID AND OC.DATUM = @Den)
  SET @Den = DATEADD(day, 1, @Den)
END
