-- params: @klient, @posledniMesice
-- The client card's chart "Hodnota péče": per month of the last @posledniMesice months (this one included), the value of
-- the care recorded on the client's contracts (POCET × CENAUKONU).
SELECT CAST(SUM(PE.POCET * ISNULL(PE.CENAUKONU, 0)) AS money) AS CELKEM, DATEADD(month, DATEDIFF(month, 0, PE.DATUM), 0) AS MESIC
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
WHERE R.KLIENT = @klient
  AND PE.DATUM >= DATEADD(month, DATEDIFF(month, 0, GETDATE()) - (ISNULL(@posledniMesice, 1) - 1), 0)
  AND PE.DATUM < DATEADD(month, DATEDIFF(month, 0, GETDATE()) + 1, 0)
GROUP BY DATEADD(month, DATEDIFF(month, 0, PE.DATUM), 0)
ORDER BY 2
