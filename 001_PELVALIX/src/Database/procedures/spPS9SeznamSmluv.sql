-- params: @KlientID
-- The client card's contracts tab: the client's contracts, newest first; [Platné?] says whether a contract is in force today.
SELECT R.ID AS ID,
  CASE WHEN R.TYP = 4 THEN 'Ukončení smlouvy' ELSE 'Smlouva' END AS Typ,
  R.CJEDNACI AS [Číslo],
  R.DZAHAJENI AS [Platí od],
  CASE WHEN EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.ID = R.ID) THEN 'Ano' ELSE 'Ne' END AS [Platné?],
  CASE WHEN R.DUKONCENI IS NULL THEN 'na dobu neurčitou' ELSE 'do ' + CONVERT(varchar(10), R.DUKONCENI, 104) END AS [Platí],
  CAST((SELECT ISNULL(SUM(Y.CENA), 0) FROM UKONY Y WHERE Y.ROZHODNUTI = R.ID) AS int) AS [Cena péče]
FROM ROZHODNUTI R
WHERE R.KLIENT = @KlientID
ORDER BY R.DZAHAJENI DESC
