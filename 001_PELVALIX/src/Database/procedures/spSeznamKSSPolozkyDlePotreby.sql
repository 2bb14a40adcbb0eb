-- params: @kss, @potreba
-- The items of the card @kss for the detailed needs of the need @potreba: who provides the support, its intensity, the service
-- and the count of aids.
SELECT PL.ID AS ID,
  D.NAZEV AS [Detailní potřeba],
  PL.KDOPODPORUZAJISTI AS [Zajistí],
  PL.INTENZITAPECE AS Intenzita,
  U.NAZEV AS [Úkon],
  (SELECT COUNT(*) FROM KSSPOLOZKYPOMUCKY PM WHERE PM.KSSPOLOZKY = PL.ID) AS [Pomůcek]
FROM KSSPOLOZKY PL
  INNER JOIN KSSPOTREBADETAIL D ON D.ID = PL.KSSPOTREBADETAIL
  LEFT JOIN UKON U ON U.ID = PL.UKON
WHERE PL.KSS = @kss AND D.POTREBA = @potreba
ORDER BY D.PORADI
