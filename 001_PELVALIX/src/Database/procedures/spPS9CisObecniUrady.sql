-- params:
-- The municipal offices register (TypAgendy.ObecniUrady): every office (DONATOR) with the count of its clients (KLIENT.DONATOR)
-- and of those with a valid contract.
SELECT C.ID AS ID,
  C.NAZEV AS [Obecní úřad],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.DONATOR = C.ID) AS [Klientů],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.DONATOR = C.ID AND EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)) AS [Aktuální klienti]
FROM DONATOR C
ORDER BY C.NAZEV
