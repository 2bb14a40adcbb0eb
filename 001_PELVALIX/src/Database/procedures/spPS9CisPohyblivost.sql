-- params:
-- The mobility register (TypAgendy.Pohyblivost): every degree of mobility (POHYBLIVOST) with the count of clients (KLIENT.POHYBLIVOST)
-- and of those with a valid contract.
SELECT C.ID AS ID,
  C.NAZEV AS [Název],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.POHYBLIVOST = C.ID) AS [Klientů],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.POHYBLIVOST = C.ID AND EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)) AS [Aktuální klienti]
FROM POHYBLIVOST C
ORDER BY C.NAZEV
