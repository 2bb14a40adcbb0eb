-- params:
-- The doctors register (TypAgendy.Lekari): every doctor (LEKAR) with the count of clients whose doctor he is (KLIENT.LEKAR holds
-- the doctor's name) and of those with a valid contract.
SELECT L.ID AS ID,
  L.NAZEV AS [Jméno],
  L.TELEFON AS [Telefon],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.LEKAR = L.NAZEV) AS [Klientů],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.LEKAR = L.NAZEV AND EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)) AS [Aktuální klienti]
FROM LEKAR L
ORDER BY L.NAZEV
