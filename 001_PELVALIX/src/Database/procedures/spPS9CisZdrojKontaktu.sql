-- params:
-- The contact sources register (TypAgendy.ZdrojKontaktu, "how they heard of us"): every ZdrojKontaktu with the count of clients
-- who came that way (KLIENT.ZDROJKONTAKTU) and of those with a valid contract.
SELECT C.ID AS ID,
  C.NAZEV AS [Název],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.ZDROJKONTAKTU = C.ID) AS [Klientů],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.ZDROJKONTAKTU = C.ID AND EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)) AS [Aktuální klienti]
FROM ZdrojKontaktu C
ORDER BY C.NAZEV
