-- params: @klient, @posledniMesice
-- The client card's chart "Odebrané úkony": per service, how many of it the client had in the last @posledniMesice months
-- (this one included; the sum of PECE.POCET).
SELECT U.NAZEV AS UKON, CAST(SUM(PE.POCET) AS money) AS CELKEM
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
WHERE R.KLIENT = @klient AND PE.POCET <> 0
  AND PE.DATUM >= DATEADD(month, DATEDIFF(month, 0, GETDATE()) - (ISNULL(@posledniMesice, 1) - 1), 0)
  AND PE.DATUM < DATEADD(month, DATEDIFF(month, 0, GETDATE()) + 1, 0)
GROUP BY U.NAZEV
ORDER BY 1
