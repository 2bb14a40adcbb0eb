-- params: @datumOd, @datumDo
-- "Počet dnů s péčí za rok" (rptDnuPeceSmlouva): per client's care, from the starting contract (TYP 0, DZAHAJENI) to its end
-- (DUKONCENI: the client's next ending contract, TYP 4, else the contract's own end date, else open), the days of it that
-- fall from @datumOd through @datumDo, both days counted; cares that don't reach into the period are left out.
SELECT X.ID AS ID, X.PRAJM AS PRAJM, X.DZAHAJENI AS DZAHAJENI, X.DUKONCENI AS DUKONCENI,
  DATEDIFF(day, CASE WHEN X.DZAHAJENI > @datumOd THEN X.DZAHAJENI ELSE @datumOd END,
    CASE WHEN X.DUKONCENI IS NOT NULL AND X.DUKONCENI < @datumDo THEN X.DUKONCENI ELSE @datumDo END) + 1 AS POCETDNU
FROM (SELECT K.ID AS ID, K.PRAJM AS PRAJM, K.PRIJMENI AS PRIJMENI, K.JMENO AS JMENO, S.DZAHAJENI AS DZAHAJENI,
    ISNULL((SELECT MIN(E.DZAHAJENI) FROM ROZHODNUTI E WHERE E.KLIENT = S.KLIENT AND E.TYP = 4 AND E.DZAHAJENI >= S.DZAHAJENI), S.DUKONCENI) AS DUKONCENI
  FROM ROZHODNUTI S
    INNER JOIN KLIENT K ON K.ID = S.KLIENT
  WHERE S.TYP = 0 AND S.DZAHAJENI IS NOT NULL) X
WHERE X.DZAHAJENI < DATEADD(day, 1, @datumDo) AND (X.DUKONCENI IS NULL OR X.DUKONCENI >= @datumOd)
ORDER BY X.PRIJMENI, X.JMENO, X.DZAHAJENI
