-- params: @Den, @Mesic, @Rok, @UkonyID, @Stroj
-- Books the contract service @UkonyID on the day @Den of @Mesic/@Rok (the meal sheet's tick): a care record (PECE) of that
-- day with a count of 0 gets the service's default count; without one, a record is added as "Předpokládat vše" would add it
-- (the service's default count and prices, the client's meal type and route, weekend ones on weekends and holidays, and
-- carer). @Stroj is not used.
DECLARE @Datum datetime, @Volno int
SET @Datum = CAST(CAST(@Rok AS varchar(4)) + RIGHT('0' + CAST(@Mesic AS varchar(2)), 2) + RIGHT('0' + CAST(@Den AS varchar(2)), 2) AS datetime)
SET @Volno = dbo.fnJeSoNeSv(@Datum)
UPDATE PECE SET POCET = (SELECT ISNULL(Y.VYCHOZIPOCET, 1) FROM UKONY Y WHERE Y.ID = @UkonyID)
WHERE UKONY = @UkonyID AND DATUM = @Datum AND ISNULL(POCET, 0) = 0
IF NOT EXISTS (SELECT PE.ID FROM PECE PE WHERE PE.UKONY = @UkonyID AND PE.DATUM = @Datum)
  INSERT INTO PECE (UKONY, DATUM, POCET, CENAUKONU, CENAOBEDA, CISOBEDA, TRASA, PECOVATELKA, DATUMVAZNE)
  SELECT Y.ID, @Datum, ISNULL(Y.VYCHOZIPOCET, 1), Y.CENA,
    ISNULL(Y.CENAOBEDA, CASE WHEN @Volno = 1 THEN K.CENAOBEDANE ELSE K.CENAOBEDAVS END),
    CASE WHEN @Volno = 1 THEN ISNULL(K.cisobedane, K.cisobeda) ELSE K.cisobeda END,
    CASE WHEN @Volno = 1 THEN K.TRASANE ELSE K.TRASAVS END,
    ISNULL(Y.VYCHOZI_PECOVATELKA, K.PECOVATELKA), 0
  FROM UKONY Y
    INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
    INNER JOIN KLIENT K ON K.ID = R.KLIENT
  WHERE Y.ID = @UkonyID
