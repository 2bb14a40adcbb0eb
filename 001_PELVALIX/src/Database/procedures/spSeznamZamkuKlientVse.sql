-- params: @datumOd, @datumDo
-- The client care locks (TypAgendy.ZamkyKlienti): the periods locked for single clients (LOCK_KLIENT) that overlap
-- @datumOd..@datumDo, with the client and the kind of lock (TYPYZAMKU), newest first.
SELECT Z.ID AS ID, Z.DATUMOD AS [Datum od], Z.DATUMDO AS [Datum do], K.PRAJM AS [Klient], T.NAZEV AS [Typ zámku]
FROM LOCK_KLIENT Z
  INNER JOIN KLIENT K ON K.ID = Z.KLIENT
  LEFT JOIN TYPYZAMKU T ON T.ID = Z.TYPZAMKU
WHERE Z.DATUMOD <= @datumDo AND Z.DATUMDO >= @datumOd
ORDER BY Z.DATUMOD DESC, K.PRIJMENI, K.JMENO
