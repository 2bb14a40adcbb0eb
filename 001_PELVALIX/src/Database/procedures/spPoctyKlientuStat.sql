-- params: @Rok
-- "Počty klientů v jednotlivých měsících roku" (rptPoctyKlientu): per district (OKRSEK: its ID and NAZEV) of the client and month (MESIC month/year) of the year
-- @Rok, POCET the clients with care (PECE, POCET > 0) in it and PLATICICH those of them whose care was paid (a price above 0).
SELECT K.OKRSEK AS OKRSEK, O.NAZEV AS NAZEV,
  CAST(X.MESIC AS varchar(2)) + '/' + CAST(@Rok AS varchar(4)) AS MESIC,
  COUNT(*) AS POCET,
  SUM(CASE WHEN X.CENA > 0 THEN 1 ELSE 0 END) AS PLATICICH
FROM (SELECT R.KLIENT AS KLIENT, MONTH(PE.DATUM) AS MESIC, SUM(PE.POCET * (ISNULL(PE.CENAUKONU, 0) + ISNULL(PE.CENAOBEDA, 0))) AS CENA
  FROM PECE PE
    INNER JOIN UKONY Y ON Y.ID = PE.UKONY
    INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  WHERE YEAR(PE.DATUM) = @Rok AND PE.POCET > 0
  GROUP BY R.KLIENT, MONTH(PE.DATUM)) X
  INNER JOIN KLIENT K ON K.ID = X.KLIENT
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
GROUP BY K.OKRSEK, O.NAZEV, X.MESIC
ORDER BY O.NAZEV, X.MESIC
