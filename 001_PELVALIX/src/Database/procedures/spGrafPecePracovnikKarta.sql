-- params: @pracovnik, @posledniMesice
-- The worker card's chart "Hodnota péče": per month of the last @posledniMesice months (this one included), the value of
-- the care the worker recorded (PECE.PECOVATELKA, POCET × CENAUKONU).
SELECT CAST(SUM(PE.POCET * ISNULL(PE.CENAUKONU, 0)) AS money) AS CELKEM, DATEADD(month, DATEDIFF(month, 0, PE.DATUM), 0) AS MESIC
FROM PECE PE
WHERE PE.PECOVATELKA = @pracovnik
  AND PE.DATUM >= DATEADD(month, DATEDIFF(month, 0, GETDATE()) - (ISNULL(@posledniMesice, 1) - 1), 0)
  AND PE.DATUM < DATEADD(month, DATEDIFF(month, 0, GETDATE()) + 1, 0)
GROUP BY DATEADD(month, DATEDIFF(month, 0, PE.DATUM), 0)
ORDER BY 2
