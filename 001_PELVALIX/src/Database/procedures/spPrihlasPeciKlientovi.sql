-- params: @Mesic, @Rok, @Klient, @Stroj, @CenaObedaVS, @CenaObedaNe
-- Expected care of the client for the month (Předpokládat péči): for each service of his contracts, on each day of the month the
-- contract holds (vwInterval, not an end of care) and where the service has no care record yet, a record (PECE) as the calendar
-- ticks it: the service's default count (VYCHOZIPOCET, else 1), price and carer (else the client's). A service on chosen days
-- (JENSOUCTYZAMESIC 0) gets the days its day flags name (1 Monday … 7 Sunday), a holiday only with TAKEVESVATEK; one done
-- KOLIKRAT times a month (ZAKOLIK 28) one record of KOLIKRAT on the first such day, its date not binding; one "as needed" none.
-- A meal service (UKON.OBEDOVY) takes the client's meal price, route and meal number for weekdays or for weekends and holidays,
-- else the contract's meal price, else @CenaObedaVS / @CenaObedaNe. @Stroj is not used.
-- A day locked for the service gets no record: a lock of all clients (LOCK) or of the client (LOCK_KLIENT) covering it, of all care
-- (TYPZAMKU 0) or of the service's kind (1 meal services, 2 the others), as the care calendar reads them.
DECLARE @Od datetime
DECLARE @Do datetime
DECLARE @Den datetime
DECLARE @Volno bit
DECLARE @DenTydne int
SET @Od = DATEADD(month, @Mesic - 1, DATEADD(year, @Rok - 1900, CONVERT(datetime, '19000101')))
SET @Do = DATEADD(day, -1, DATEADD(month, 1, @Od))
SET @Den = @Od
WHILE @Den <= @Do
BEGIN
  SET @DenTydne = DATEDIFF(day, CONVERT(datetime, '19000101'), @Den) % 7 + 1
  SET @Volno = CASE WHEN @DenTydne >= 6 OR EXISTS (SELECT S.ID FROM SVATKY S WHERE S.DATUM = @Den) THEN 1 ELSE 0 END
  INSERT INTO PECE (DATUM, UKONY, POCET, CENAUKONU, CENAOBEDA, PECOVATELKA, TRASA, CISOBEDA, DATUMVAZNE)
  SELECT @Den, Y.ID,
    CASE WHEN Y.ZAKOLIK = 28 THEN Y.KOLIKRAT ELSE ISNULL(Y.VYCHOZIPOCET, 1) END,
    Y.CENA,
    CASE WHEN U.OBEDOVY = 1 THEN CASE WHEN @Volno = 1 THEN ISNULL(K.CENAOBEDANE, ISNULL(Y.CENAOBEDA, @CenaObedaNe))
      ELSE ISNULL(K.CENAOBEDAVS, ISNULL(Y.CENAOBEDA, @CenaObedaVS)) END END,
    ISNULL(Y.VYCHOZI_PECOVATELKA, K.PECOVATELKA),
    CASE WHEN U.OBEDOVY = 1 THEN CASE WHEN @Volno = 1 THEN K.TRASANE ELSE K.TRASAVS END END,
    CASE WHEN U.OBEDOVY = 1 THEN CASE WHEN @Volno = 1 THEN K.cisobedane ELSE K.cisobeda END END,
    CASE WHEN Y.ZAKOLIK = 28 THEN 0 ELSE 1 END
  FROM UKONY Y
    INNER JOIN UKON U ON U.ID = Y.UKON
    INNER JOIN vwInterval I ON I.id = Y.ROZHODNUTI
    INNER JOIN KLIENT K ON K.ID = I.klient
  WHERE K.ID = @Klient AND I.dzahajeni <= @Den AND I.dukonceni >= @Den
    AND NOT EXISTS (SELECT Z.ID FROM LOCK Z WHERE Z.DATUMOD <= @Den AND Z.DATUMDO >= @Den
      AND (Z.TYPZAMKU = 0 OR (Z.TYPZAMKU = 1 AND U.OBEDOVY = 1) OR (Z.TYPZAMKU = 2 AND U.OBEDOVY = 0)))
    AND NOT EXISTS (SELECT Z.ID FROM LOCK_KLIENT Z WHERE Z.KLIENT = K.ID AND Z.DATUMOD <= @Den AND Z.DATUMDO >= @Den
      AND (Z.TYPZAMKU = 0 OR (Z.TYPZAMKU = 1 AND U.OBEDOVY = 1) OR (Z.TYPZAMKU = 2 AND U.OBEDOVY = 0)))
    AND ((ISNULL(Y.JENSOUCTYZAMESIC, 0) = 0 AND (@Volno = 0 OR @DenTydne >= 6 OR Y.TAKEVESVATEK = 1)
        AND CASE @DenTydne WHEN 1 THEN Y.[1] WHEN 2 THEN Y.[2] WHEN 3 THEN Y.[3] WHEN 4 THEN Y.[4] WHEN 5 THEN Y.[5]
          WHEN 6 THEN Y.[6] ELSE Y.[7] END = 1
        AND NOT EXISTS (SELECT P.ID FROM PECE P WHERE P.UKONY = Y.ID AND P.DATUM >= @Den AND P.DATUM < DATEADD(day, 1, @Den)))
      OR (Y.ZAKOLIK = 28 AND Y.KOLIKRAT > 0
        AND NOT EXISTS (SELECT P.ID FROM PECE P WHERE P.UKONY = Y.ID AND P.DATUM >= @Od AND P.DATUM < DATEADD(day, 1, @Do))))
  SET @Den = DATEADD(day, 1, @Den)
END
