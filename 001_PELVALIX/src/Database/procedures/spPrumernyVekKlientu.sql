-- params: @Rok
-- "Průměrný věk klientů" (rptPrumernyVekKlientu): per district (OKRSEK) the average age of the clients with care (PECE,
-- POCET > 0) in the year @Rok, the age being @Rok less the year of birth (as the age ranges count it).
SELECT O.NAZEV AS OKRSEK, AVG(@Rok - YEAR(K.NAROZENDNE)) AS PRUMVEK
FROM KLIENT K
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
WHERE K.NAROZENDNE IS NOT NULL
  AND K.ID IN (SELECT R.KLIENT FROM PECE PE
      INNER JOIN UKONY Y ON Y.ID = PE.UKONY
      INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
    WHERE YEAR(PE.DATUM) = @Rok AND PE.POCET > 0)
GROUP BY O.NAZEV
ORDER BY O.NAZEV
