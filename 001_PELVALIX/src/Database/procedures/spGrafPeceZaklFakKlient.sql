-- params: @klient, @posledniMesice
-- The client card's chart "Hodnota péče dle druhu": as spGrafPeceKlient, one series for the basic and one for the optional
-- services (UKON.FAKULTATIVNI).
SELECT CAST(U.FAKULTATIVNI AS bit) AS FAKULTATIVNI, CAST(SUM(PE.POCET * ISNULL(PE.CENAUKONU, 0)) AS money) AS CELKEM,
  DATEADD(month, DATEDIFF(month, 0, PE.DATUM), 0) AS MESIC
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
WHERE R.KLIENT = @klient
  AND PE.DATUM >= DATEADD(month, DATEDIFF(month, 0, GETDATE()) - (ISNULL(@posledniMesice, 1) - 1), 0)
  AND PE.DATUM < DATEADD(month, DATEDIFF(month, 0, GETDATE()) + 1, 0)
GROUP BY U.FAKULTATIVNI, DATEADD(month, DATEDIFF(month, 0, PE.DATUM), 0)
ORDER BY 3, 1
