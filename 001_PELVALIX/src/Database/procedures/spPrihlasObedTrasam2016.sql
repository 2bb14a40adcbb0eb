-- params: @Mesic, @Rok, @Stroj, @CenaObedaVS, @CenaObedaNe, @Okrsek
-- "Předpokládat vše" of the meal agenda: books the month's meals of every client by his contract. For each day of the month
-- and each meal service (UKON.OBEDOVY) of the client's contract in force that day (begun by then, not ended, the latest
-- one) whose weekday is ticked (UKONY [1] Monday … [7] Sunday; on a holiday only with TAKEVESVATEK) one care record (PECE)
-- with the service's default count, its prices (the meal's price from the contract, else the client's, else @CenaObedaVS on
-- working days and @CenaObedaNe on weekends and holidays), the client's meal type and route (weekend ones on weekends and
-- holidays) and carer. Days already recorded for the service are left as they are. @Okrsek a prefix of the client's
-- district (empty: any); @Stroj is not used.
DECLARE @Den datetime, @Konec datetime, @Volno int, @DenTydne int
SET @Den = CAST(CAST(@Rok AS varchar(4)) + RIGHT('0' + CAST(@Mesic AS varchar(2)), 2) + '01' AS datetime)
SET @Konec = DATEADD(month, 1, @Den)
WHILE @Den < @Konec
BEGIN
  SET @Volno = dbo.fnJeSoNeSv(@Den)
  SET @DenTydne = DATEDIFF(day, '19000101', @Den) % 7 + 1
  INSERT INTO PECE (UKONY, DATUM, POCET, CENAUKONU, CENAOBEDA, CISOBEDA, TRASA, PECOVATELKA, DATUMVAZNE)
  SELECT Y.ID, @Den, ISNULL(Y.VYCHOZIPOCET, 1), Y.CENA,
    ISNULL(Y.CENAOBEDA, CASE WHEN @Volno = 1 THEN ISNULL(K.CENAOBEDANE, @CenaObedaNe) ELSE ISNULL(K.CENAOBEDAVS, @CenaObedaVS) END),
    CASE WHEN @Volno = 1 THEN ISNULL(K.cisobedane, K.cisobeda) ELSE K.cisobeda END,
    CASE WHEN @Volno = 1 THEN K.TRASANE ELSE K.TRASAVS END,
    ISNULL(Y.VYCHOZI_PECOVATELKA, K.PECOVATELKA), 0
  FROM UKONY Y
    INNER JOIN UKON U ON U.ID = Y.UKON
    INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
    INNER JOIN KLIENT K ON K.ID = R.KLIENT
    LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  WHERE U.OBEDOVY = 1 AND R.DZAHAJENI <= @Den AND (R.DUKONCENI IS NULL OR R.DUKONCENI >= @Den)
    AND NOT EXISTS (SELECT R2.ID FROM ROZHODNUTI R2 WHERE R2.KLIENT = R.KLIENT AND R2.DZAHAJENI <= @Den AND R2.DZAHAJENI > R.DZAHAJENI)
    AND CASE @DenTydne WHEN 1 THEN Y.[1] WHEN 2 THEN Y.[2] WHEN 3 THEN Y.[3] WHEN 4 THEN Y.[4] WHEN 5 THEN Y.[5] WHEN 6 THEN Y.[6] ELSE Y.[7] END = 1
    AND (Y.TAKEVESVATEK = 1 OR NOT EXISTS (SELECT S.ID FROM SVATKY S WHERE S.DATUM = @Den))
    AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
    AND NOT EXISTS (SELECT PE.ID FROM PECE PE WHERE PE.UKONY = Y.ID AND PE.DATUM = @Den)
  SET @Den = DATEADD(day, 1, @Den)
END
