-- params: @klient, @datumOd, @datumDo
-- The service buttons of Klienti2: the services (UKONY; UKON is their ID, which the button opens in the calendar) of the
-- client's contracts holding from @datumOd through @datumDo (not an end of care), with the catalogue's name, short name, unit
-- and colour, the contract price and the price of the care recorded on each in the period (services and meals).
SELECT Y.ID AS ID,
  U.NAZEV AS NAZEV,
  U.ZKRATKA AS ZKRATKA,
  U.JEDNOTKA AS JEDNOTKA,
  Y.CENA AS CENA,
  Y.ID AS UKON,
  CAST((SELECT ISNULL(SUM(PE.POCET * ISNULL(PE.CENAUKONU, 0) + PE.POCET * ISNULL(PE.CENAOBEDA, 0)), 0) FROM PECE PE
    WHERE PE.UKONY = Y.ID AND PE.DATUM >= @datumOd AND PE.DATUM < DATEADD(day, 1, @datumDo)) AS money) AS CELKOVA_CENA,
  U.BARVA AS BARVA
FROM UKONY Y
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN vwInterval I ON I.id = Y.ROZHODNUTI
WHERE I.klient = @klient AND I.dzahajeni <= @datumDo AND I.dukonceni >= @datumOd
ORDER BY U.NAZEV
