-- params: @klient, @posledniMesice
-- The client card's chart "Základní a fakultativní": how many basic and how many optional services (UKON.FAKULTATIVNI) the
-- client had in the last @posledniMesice months (this one included; the sum of PECE.POCET).
SELECT CASE WHEN U.FAKULTATIVNI = 1 THEN 'Fakultativní' ELSE 'Základní' END AS NAZEV, CAST(SUM(PE.POCET) AS money) AS CELKEM
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
WHERE R.KLIENT = @klient AND PE.POCET <> 0
  AND PE.DATUM >= DATEADD(month, DATEDIFF(month, 0, GETDATE()) - (ISNULL(@posledniMesice, 1) - 1), 0)
  AND PE.DATUM < DATEADD(month, DATEDIFF(month, 0, GETDATE()) + 1, 0)
GROUP BY CASE WHEN U.FAKULTATIVNI = 1 THEN 'Fakultativní' ELSE 'Základní' END
ORDER BY 1 DESC
