-- params: @KlientID, @DatumOd, @DatumDo, @SkupinaUkonu
-- The lines of a receipt and an invoice for the tasks (TypAgendy.Platba_Klasicky, spPS9BeginPlatba): the client's care
-- recorded (PECE) from @DatumOd through the day @DatumDo, one line per service and price (POCETX the count, CENAX the price
-- CENAUKONU, CELKEM their product), the basic services first; @SkupinaUkonu a service group (UKON.SKUPINAUKONU), 0 all.
SELECT X.NAZEV, X.FAKULTATIVNI, X.JEDNOTKA_NA_STVRZENCE, X.POCETX, X.CENAX, X.CELKEM
FROM (SELECT U.NAZEV AS NAZEV, U.FAKULTATIVNI AS FAKULTATIVNI, ISNULL(U.JEDNOTKA_NA_STVRZENCE, U.JEDNOTKA) AS JEDNOTKA_NA_STVRZENCE,
    CAST(SUM(PE.POCET) AS money) AS POCETX, CAST(PE.CENAUKONU AS money) AS CENAX, CAST(SUM(PE.POCET * PE.CENAUKONU) AS money) AS CELKEM
  FROM PECE PE
    INNER JOIN UKONY Y ON Y.ID = PE.UKONY
    INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
    INNER JOIN UKON U ON U.ID = Y.UKON
  WHERE R.KLIENT = @KlientID AND PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND ISNULL(PE.CENAUKONU, 0) <> 0
    AND (ISNULL(@SkupinaUkonu, 0) = 0 OR U.SKUPINAUKONU = @SkupinaUkonu)
  GROUP BY U.NAZEV, U.FAKULTATIVNI, U.JEDNOTKA_NA_STVRZENCE, U.JEDNOTKA, PE.CENAUKONU, U.OBEDOVY
  HAVING SUM(PE.POCET) <> 0) X
ORDER BY X.FAKULTATIVNI, X.NAZEV
