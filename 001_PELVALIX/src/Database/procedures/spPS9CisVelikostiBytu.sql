-- params:
-- The flat sizes register (TypAgendy.VelikostiBytu): every flat size (VELBYTU) with the count of clients (KLIENT.VELBYTU) and of
-- those with a valid contract.
SELECT C.ID AS ID,
  C.NAZEV AS [Název],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.VELBYTU = C.ID) AS [Klientů],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.VELBYTU = C.ID AND EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)) AS [Aktuální klienti]
FROM VELBYTU C
ORDER BY C.NAZEV
