-- params: @KlientID, @precteno, @uzivatel
-- The client card's records tab (Záznamy): the client's KONTROLA records, newest first, with their importance in words, groups,
-- count of documents and lock; PRECTENO and ODBER_ID are @uzivatel's subscription to the record (KONTROLA_ODBER); @precteno
-- 1 only read, 2 only unread, else all.
SELECT KO.ID AS ID,
  KO.DATUM AS [Datum],
  CONVERT(varchar(5), KO.CASDO, 108) AS [Čas do],
  KO.PROVEDL AS [Provedl],
  KO.VEC AS [Věc],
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
  LEFT JOIN KONTROLA_ODBER ODB ON ODB.KONTROLA = KO.ID AND ODB.UZIVATEL = @uzivatel AND ODB.DELETED = 0
WHERE KO.KLIENT = @KlientID
  AND (ISNULL(@precteno, 0) NOT IN (1, 2) OR (@precteno = 1 AND ODB.PRECTENO = 1) OR (@precteno = 2 AND ISNULL(ODB.PRECTENO, 0) = 0))
ORDER BY KO.DATUM DESC, KO.CASDO DESC
