-- params: @Datum, @UkonyID, @CenaObedaVS, @CenaObedaNe, @ID, @cenaobeda, @cenaukonu, @cisobeda, @pecovatelka, @pocet, @trasa
-- The insert of a care record (DDataContext.InsertPECE; the menu's new days): a record (PECE) of the contract service @UkonyID on
-- @Datum, each value the caller gives (@pocet, @cenaukonu, @cenaobeda, @cisobeda, @trasa, @pecovatelka) over what spPrihlasPeciUkonu
-- books (the service's default count and prices, the client's meal type and route, weekend ones on weekends and holidays, and
-- carer), the meal price last @CenaObedaVS / @CenaObedaNe. Gives back the new ID and the values stored.
DECLARE @Volno int
SET @Volno = dbo.fnJeSoNeSv(@Datum)
INSERT INTO PECE (UKONY, DATUM, POCET, CENAUKONU, CENAOBEDA, CISOBEDA, TRASA, PECOVATELKA, DATUMVAZNE)
SELECT Y.ID, @Datum, ISNULL(@pocet, ISNULL(Y.VYCHOZIPOCET, 1)), ISNULL(@cenaukonu, Y.CENA),
  ISNULL(@cenaobeda, ISNULL(Y.CENAOBEDA, CASE WHEN @Volno = 1 THEN ISNULL(K.CENAOBEDANE, @CenaObedaNe) ELSE ISNULL(K.CENAOBEDAVS, @CenaObedaVS) END)),
  ISNULL(@cisobeda, CASE WHEN @Volno = 1 THEN ISNULL(K.cisobedane, K.cisobeda) ELSE K.cisobeda END),
  ISNULL(@trasa, CASE WHEN @Volno = 1 THEN K.TRASANE ELSE K.TRASAVS END),
  ISNULL(@pecovatelka, ISNULL(Y.VYCHOZI_PECOVATELKA, K.PECOVATELKA)), 0
FROM UKONY Y
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
WHERE Y.ID = @UkonyID
SET @ID = SCOPE_IDENTITY()
SELECT @pocet = POCET, @cenaukonu = CENAUKONU, @cenaobeda = CENAOBEDA, @cisobeda = CISOBEDA, @trasa = TRASA, @pecovatelka = PECOVATELKA
FROM PECE WHERE ID = @ID
