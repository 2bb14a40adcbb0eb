-- params: @klient, @posledniMesice
-- The client card's chart "Vydané obědy": per month of the last @posledniMesice months (this one included), the meals the
-- client had (PECE.POCET of meal services, UKON.OBEDOVY).
SELECT DATEADD(month, DATEDIFF(month, 0, PE.DATUM), 0) AS MESIC, CAST(SUM(PE.POCET) AS money) AS CELKEM
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
WHERE R.KLIENT = @klient AND U.OBEDOVY = 1
  AND PE.DATUM >= DATEADD(month, DATEDIFF(month, 0, GETDATE()) - (ISNULL(@posledniMesice, 1) - 1), 0)
  AND PE.DATUM < DATEADD(month, DATEDIFF(month, 0, GETDATE()) + 1, 0)
GROUP BY DATEADD(month, DATEDIFF(month, 0, PE.DATUM), 0)
ORDER BY 1
