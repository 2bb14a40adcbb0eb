-- params:
-- The end reasons register (TypAgendy.DuvodyUkonceni): every reason (UKONCENI) with the count of contracts ended for it
-- (ROZHODNUTI.UKONCENI), and of those that ended this year and last year (DUKONCENI).
SELECT C.ID AS ID,
  C.NAZEV AS [Název],
  (SELECT COUNT(*) FROM ROZHODNUTI R WHERE R.UKONCENI = C.ID) AS [Použito],
  (SELECT COUNT(*) FROM ROZHODNUTI R WHERE R.UKONCENI = C.ID AND YEAR(R.DUKONCENI) = YEAR(GETDATE())) AS [Letos],
  (SELECT COUNT(*) FROM ROZHODNUTI R WHERE R.UKONCENI = C.ID AND YEAR(R.DUKONCENI) = YEAR(GETDATE()) - 1) AS [Loni]
FROM UKONCENI C
ORDER BY C.NAZEV
