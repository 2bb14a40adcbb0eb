-- params:
-- The diets register (TypAgendy.Diety): every diet (DIETA) with the count of clients on it (KLIENT.DIETA) and of those with a valid
-- contract.
SELECT C.ID AS ID,
  C.NAZEV AS [Název],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.DIETA = C.ID) AS [Klientů],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.DIETA = C.ID AND EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)) AS [Aktuální klienti]
FROM DIETA C
ORDER BY C.NAZEV
