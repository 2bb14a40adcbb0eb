-- params: @rozhodnuti
-- The contract's services (frmSmlouva, "Nasmlouvané úkony"): name, price, meal price, frequency in words, colour, and how many
-- records of care done (POCET not 0) they have, which deleting the service would delete too.
SELECT Y.ID AS ID,
  U.NAZEV AS [Název],
  Y.CENA AS Cena,
  Y.CENAOBEDA AS Strava,
  Y.CETNOSTSLOVY AS [Četnost],
  (SELECT COUNT(*) FROM PECE PE WHERE PE.UKONY = Y.ID AND PE.POCET <> 0) AS POCET_PECE,
  U.BARVA AS BARVA
FROM UKONY Y
  INNER JOIN UKON U ON U.ID = Y.UKON
WHERE Y.ROZHODNUTI = @rozhodnuti
ORDER BY U.NAZEV
