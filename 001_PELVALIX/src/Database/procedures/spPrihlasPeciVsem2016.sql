-- params: @Mesic, @Rok, @Stroj, @CenaObedaVS, @CenaObedaNe, @Okrsek
-- Expected care for the month (Předpokládat vše…) of every client with a contract holding in it (vwInterval, not an end of care)
-- in the districts whose name begins with @Okrsek (empty: all): spPrihlasPeciKlientovi for each.
DECLARE @Od datetime
DECLARE @Do datetime
DECLARE @Klient int
SET @Od = DATEADD(month, @Mesic - 1, DATEADD(year, @Rok - 1900, CONVERT(datetime, '19000101')))
SET @Do = DATEADD(day, -1, DATEADD(month, 1, @Od))
SET @Klient = 0
WHILE @Klient IS NOT NULL
BEGIN
  SET @Klient = (SELECT MIN(K.ID) FROM KLIENT K LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
    WHERE K.ID > @Klient AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
      AND EXISTS (SELECT I.id FROM vwInterval I WHERE I.klient = K.ID AND I.dzahajeni <= @Do AND I.dukonceni >= @Od))
  IF @Klient IS NOT NULL
    EXEC spPrihlasPeciKlientovi @Mesic = @Mesic, @Rok = @Rok, @Klient = @Klient, @Stroj = @Stroj, @CenaObedaVS = @CenaObedaVS, @CenaObedaNe = @CenaObedaNe
END
