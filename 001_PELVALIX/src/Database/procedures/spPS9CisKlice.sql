-- params:
-- The loaned keys register (TypAgendy.Klice): every key (KLIC) with the count of clients who hold it (KLIENT.KLIC) and of those
-- with a valid contract.
SELECT C.ID AS ID,
  C.NAZEV AS [Název],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.KLIC = C.ID) AS [Klientů],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.KLIC = C.ID AND EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)) AS [Aktuální klienti]
FROM KLIC C
ORDER BY C.NAZEV
