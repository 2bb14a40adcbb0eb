-- params: @datumOd, @datumDo, @Status, @Klient, @Provedl, @Okrsek, @dulezitost, @skupina1, @skupina2, @precteno, @uzivatel
-- The records register (TypAgendy.Kontroly): KONTROLA records dated from @datumOd through the day @datumDo. @Status as in
-- spPs9Klienti for the record's client (2 also lists records without a client), @Klient the client's name, @Provedl who made
-- the record, @Okrsek a prefix of the client's district, @dulezitost 0 any importance, @skupina1/2 empty: any.
-- PRECTENO and ODBER_ID are @uzivatel's subscription to the record (KONTROLA_ODBER); @precteno 1 only read, 2 only unread.
SELECT KO.ID AS ID,
  K.PRAJM AS [Příjmení a jméno],
  KO.DATUM AS [Datum],
  CONVERT(varchar(5), KO.CASDO, 108) AS [Čas do],
  DATEDIFF(minute, KO.CASOD, KO.CASDO) AS [Minut],
  KO.PROVEDL AS [Provedl],
  KO.MISTO AS [Místo],
  KO.VEC AS [Věc],
  KO.TEXT AS [Text],
  KO.DULEZITOST AS DULEZITOST,
  CASE KO.DULEZITOST WHEN 1 THEN 'poznámka' WHEN 2 THEN 'nedůležité' WHEN 3 THEN 'málo důležité' WHEN 4 THEN 'středně důležité'
    WHEN 5 THEN 'velmi důležité' END AS [Důležitost],
  KO.SKUPINA1 AS [Skupina 1],
  KO.SKUPINA2 AS [Skupina 2],
  (SELECT COUNT(*) FROM DOKUMENTYKONTROLA D WHERE D.KONTROLA = KO.ID) AS [Dokumenty],
  KO.ZAMEK AS ZAMEK,
  ODB.PRECTENO AS PRECTENO,
  ODB.ID AS ODBER_ID
FROM KONTROLA KO
  LEFT JOIN KLIENT K ON K.ID = KO.KLIENT
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  LEFT JOIN KONTROLA_ODBER ODB ON ODB.KONTROLA = KO.ID AND ODB.UZIVATEL = @uzivatel AND ODB.DELETED = 0
WHERE (@datumOd IS NULL OR KO.DATUM >= @datumOd)
  AND (@datumDo IS NULL OR KO.DATUM < DATEADD(day, 1, @datumDo))
  AND (ISNULL(@Status, 2) = 2
    OR (@Status = 0 AND EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID))
    OR (@Status = 1 AND K.ID IS NOT NULL AND NOT EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)))
  AND (ISNULL(@Klient, '') = '' OR K.PRAJM = @Klient)
  AND (ISNULL(@Provedl, '') = '' OR KO.PROVEDL = @Provedl)
  AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
  AND (ISNULL(@dulezitost, 0) = 0 OR KO.DULEZITOST = @dulezitost)
  AND (ISNULL(@skupina1, '') = '' OR KO.SKUPINA1 = @skupina1)
  AND (ISNULL(@skupina2, '') = '' OR KO.SKUPINA2 = @skupina2)
  AND (ISNULL(@precteno, 0) NOT IN (1, 2) OR (@precteno = 1 AND ODB.PRECTENO = 1) OR (@precteno = 2 AND ISNULL(ODB.PRECTENO, 0) = 0))
ORDER BY KO.DATUM DESC, KO.CASDO DESC
