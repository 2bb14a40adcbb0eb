-- params:
-- The contributors register (TypAgendy.Prispevovatele, from the client card): every contributor (DONOR) with the count of clients
-- he contributes for (KLIENT.DONOR) and of those with a valid contract.
SELECT C.ID AS ID,
  C.NAZEV AS [Název],
  C.DIC AS [DIČ],
  C.ICO AS [IČ],
  C.MESTO AS [Město],
  C.ULICE AS [Ulice],
  C.PSC AS [PSČ],
  C.BANKA AS [Banka],
  C.UCET AS [Účet],
  C.ZNENI AS [Znění],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.DONOR = C.ID) AS [Klientů],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.DONOR = C.ID AND EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)) AS [Aktuální klienti]
FROM DONOR C
ORDER BY C.NAZEV
