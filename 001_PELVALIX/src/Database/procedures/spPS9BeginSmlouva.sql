-- params: @Okrsek, @rsablona, @JenPlatne, @dzahajeniOd, @dzahajeniDo
-- The contracts register (TypAgendy.Smlouvy). @Okrsek is a prefix of the client's district, @rsablona the template's name
-- (empty: any), @JenPlatne 1 only the contracts in force today (vwIntervalAktivni, as [Platné] says), the dates bound the
-- start of the contract (DZAHAJENI).
-- [Bude platit] has no source in the program's code and stays empty.
SELECT R.ID AS ID,
  K.PRAJM AS [Příjmení a jméno],
  R.CJEDNACI AS [Číslo jednací],
  R.DPODANI AS [Žádost dne],
  R.DROZHODNUTI AS [Vydáno dne],
  R.DZAHAJENI AS [Platí od],
  R.DUKONCENI AS [Platí do],
  CAST(NULL AS varchar(21)) AS [Bude platit],
  CASE WHEN EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.ID = R.ID) THEN 'Ano' ELSE 'Ne' END AS [Platné],
  CASE R.TYP WHEN 0 THEN 'Zahájit' WHEN 1 THEN 'Nadále poskytovat' WHEN 2 THEN 'Omezit' WHEN 3 THEN 'Rozšířit' WHEN 4 THEN 'Ukončit'
    ELSE CASE WHEN R.TYP IS NULL THEN 'Připravovaná' END END AS [Typ smlouvy],
  R.cdodatku AS [Číslo dodatku],
  (SELECT COUNT(*) FROM UKONY Y WHERE Y.ROZHODNUTI = R.ID) AS [Počet úkonů],
  (SELECT COUNT(*) FROM UKONY Y INNER JOIN UKON U ON U.ID = Y.UKON WHERE Y.ROZHODNUTI = R.ID AND U.FAKULTATIVNI = 1) AS [Počet fakultativní],
  (SELECT ISNULL(SUM(Y.CENA), 0) FROM UKONY Y WHERE Y.ROZHODNUTI = R.ID) AS [Hodnota péče]
FROM ROZHODNUTI R
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  LEFT JOIN RSABLONA S ON S.ID = R.RSABLONA
WHERE (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
  AND (ISNULL(@rsablona, '') = '' OR S.NAZEV = @rsablona)
  AND (ISNULL(@JenPlatne, 0) = 0 OR EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.ID = R.ID))
  AND (@dzahajeniOd IS NULL OR R.DZAHAJENI >= @dzahajeniOd)
  AND (@dzahajeniDo IS NULL OR R.DZAHAJENI <= @dzahajeniDo)
ORDER BY K.PRIJMENI, K.JMENO, R.DZAHAJENI DESC
