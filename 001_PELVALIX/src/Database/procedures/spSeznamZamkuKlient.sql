-- params: @klient
-- The client card's locks tab: the client's care locks (LOCK_KLIENT) with their type (TYPYZAMKU), newest first.
SELECT L.ID AS ID,
  L.DATUMOD AS [Datum od],
  L.DATUMDO AS [Datum do],
  T.NAZEV AS [Typ zámku]
FROM LOCK_KLIENT L
  LEFT JOIN TYPYZAMKU T ON T.ID = L.TYPZAMKU
WHERE L.KLIENT = @klient
ORDER BY L.DATUMOD DESC
