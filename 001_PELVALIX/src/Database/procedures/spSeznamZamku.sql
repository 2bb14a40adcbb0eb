-- params:
-- The care locks (TypAgendy.Zamky): every period locked for all clients (LOCK) with its kind (TYPYZAMKU), newest first.
SELECT Z.ID AS ID, Z.DATUMOD AS [Datum od], Z.DATUMDO AS [Datum do], T.NAZEV AS [Typ zámku]
FROM LOCK Z
  LEFT JOIN TYPYZAMKU T ON T.ID = Z.TYPZAMKU
ORDER BY Z.DATUMOD DESC, Z.ID DESC
