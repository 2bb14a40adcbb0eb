-- params:
-- The flat types register (TypAgendy.TypyBytu): every flat type (TYPBYTU) with the count of clients living in one (KLIENT.TYPBYTU)
-- and of those with a valid contract.
SELECT C.ID AS ID,
  C.NAZEV AS [Název],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.TYPBYTU = C.ID) AS [Klientů],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.TYPBYTU = C.ID AND EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)) AS [Aktuální klienti]
FROM TYPBYTU C
ORDER BY C.NAZEV
