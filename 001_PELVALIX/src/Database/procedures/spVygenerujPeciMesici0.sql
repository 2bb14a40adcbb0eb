-- params: @DatumOd, @DatumDo, @UkonyID, @CenaObedaVs, @CenaObedaNe
-- The month's rows of one contract service for the care calendar (frmKalendar2): for each day from @DatumOd through @DatumDo that
-- the contract holds (vwInterval) and that has no care record of the service yet, an unticked record (POCET 0) with the service's
-- price and carer (else the client's); a meal service takes the client's meal price, route and meal number for weekdays or for
-- weekends and holidays, else the contract's meal price, else @CenaObedaVs / @CenaObedaNe.
DECLARE @Den datetime
DECLARE @Volno bit
SET @Den = @DatumOd
WHILE @Den <= @DatumDo
BEGIN
  SET @Volno = CASE WHEN DATEDIFF(day, CONVERT(datetime, '19000101'), @Den) % 7 >= 5 OR EXISTS (SELECT S.ID FROM SVATKY S WHERE S.DATUM = @Den) THEN 1 ELSE 0 END
  INSERT INTO PECE (DATUM, UKONY, POCET, CENAUKONU, CENAOBEDA, PECOVATELKA, TRASA, CISOBEDA, DATUMVAZNE)
  SELECT @Den, Y.ID, 0, Y.CENA,
    CASE WHEN U.OBEDOVY = 1 THEN CASE WHEN @Volno = 1 THEN ISNULL(K.CENAOBEDANE, ISNULL(Y.CENAOBEDA, @CenaObedaNe))
      ELSE ISNULL(K.CENAOBEDAVS, ISNULL(Y.CENAOBEDA, @CenaObedaVs)) END END,
    ISNULL(Y.VYCHOZI_PECOVATELKA, K.PECOVATELKA),
    CASE WHEN U.OBEDOVY = 1 THEN CASE WHEN @Volno = 1 THEN K.TRASANE ELSE K.TRASAVS END END,
    CASE WHEN U.OBEDOVY = 1 THEN CASE WHEN @Volno = 1 THEN K.cisobedane ELSE K.cisobeda END END,
    1
  FROM UKONY Y
    INNER JOIN UKON U ON U.ID = Y.UKON
    INNER JOIN vwInterval I ON I.id = Y.ROZHODNUTI
    INNER JOIN KLIENT K ON K.ID = I.klient
  WHERE Y.ID = @UkonyID AND I.dzahajeni <= @Den AND I.dukonceni >= @Den
    AND NOT EXISTS (SELECT P.ID FROM PECE P WHERE P.UKONY = Y.ID AND P.DATUM >= @Den AND P.DATUM < DATEADD(day, 1, @Den))
  SET @Den = DATEADD(day, 1, @Den)
END
