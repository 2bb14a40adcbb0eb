-- params:
-- The payment methods register (TypAgendy.ZpusobyPlaceni): every way of payment (PLACENI) with the count of clients who pay that
-- way (KLIENT.slozenka) and of those with a valid contract.
SELECT C.ID AS ID,
  C.PLACENI AS [Název],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.slozenka = C.ID) AS [Klientů],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.slozenka = C.ID AND EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)) AS [Aktuální klienti]
FROM PLACENI C
ORDER BY C.PLACENI
