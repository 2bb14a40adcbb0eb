-- params:
-- The workplaces register (TypAgendy.Pracoviste, workplaces and sheltered houses): every PRACOVISTE with its address, flat data and
-- district, the count of clients living there (KLIENT.DPS) and of those with a valid contract, and its entries in the sheltered
-- housing book (KNIHADPS.DPS).
SELECT P.ID AS ID,
  P.NAZEV AS [Název],
  P.ULICE AS [Ulice],
  P.PSC AS [PSČ],
  P.MESTO AS [Město],
  P.JETODPS AS [DPS?],
  P.KATBYTU AS [Kategorie],
  P.TYPBYTU AS [Typ bytu],
  P.VYTAH AS [Výtah?],
  O.NAZEV AS [Okrsek],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.DPS = P.ID) AS [Klientů],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.DPS = P.ID AND EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)) AS [Aktuální klienti],
  (SELECT COUNT(*) FROM KNIHADPS D WHERE D.DPS = P.ID) AS [Záznamů]
FROM PRACOVISTE P
  LEFT JOIN OKRSEK O ON O.ID = P.OKRSEK
ORDER BY P.NAZEV
