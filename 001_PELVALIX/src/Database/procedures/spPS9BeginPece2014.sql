-- params: @DatumOd, @DatumDo, @Okrsek, @Ukon, @Placeni, @SeznamID, @Donator, @Pecovatelka
-- The care register (TypAgendy.Pece2023): the care recorded (PECE) from @DatumOd through the day @DatumDo, one row per client
-- (ID) and contract service (UKONYID): count, minutes (count × the service's time estimate), total (POCET × CENAUKONU +
-- POCET × CENAOBEDA) and average price. ZAMEK is 0: the register fills in the lock state itself afterwards.
-- Filters (empty: any): @Okrsek a prefix of the client's district, @Ukon the service's name, @Placeni the client's way of
-- payment, @SeznamID a comma-separated list of client IDs, @Donator the municipal office, @Pecovatelka the carer's name.
SELECT K.ID AS ID,
  K.PRAJM AS PRAJM,
  U.NAZEV AS NAZEV,
  CAST(CASE WHEN SUM(PE.POCET) = 0 THEN 0
    ELSE SUM(PE.POCET * ISNULL(PE.CENAUKONU, 0) + PE.POCET * ISNULL(PE.CENAOBEDA, 0)) / SUM(PE.POCET) END AS money) AS PRUMCENA,
  CAST(SUM(PE.POCET) AS money) AS POCETUKONU,
  CAST(SUM(PE.POCET * ISNULL(PE.CENAUKONU, 0) + PE.POCET * ISNULL(PE.CENAOBEDA, 0)) AS money) AS CELKOVACENA,
  Y.ID AS UKONYID,
  U.FAKULTATIVNI AS FAKULTATIVNI,
  CAST(SUM(PE.POCET * ISNULL(U.CAS, 0)) AS money) AS MINUT,
  K.ULICE AS ADRESA,
  U.BARVA AS Barva,
  U.JEDNOTKA AS JEDNOTKA,
  U.OBEDOVY AS OBEDOVY,
  CAST(0 AS int) AS ZAMEK
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  INNER JOIN UKON U ON U.ID = Y.UKON
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  LEFT JOIN PLACENI Z ON Z.ID = K.slozenka
  LEFT JOIN DONATOR D ON D.ID = K.DONATOR
  LEFT JOIN PRACOVNIK PP ON PP.ID = PE.PECOVATELKA
WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo)
  AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
  AND (ISNULL(@Ukon, '') = '' OR U.NAZEV = @Ukon)
  AND (ISNULL(@Placeni, '') = '' OR Z.PLACENI = @Placeni)
  AND (ISNULL(@SeznamID, '') = '' OR ',' + @SeznamID + ',' LIKE '%,' + CAST(K.ID AS varchar(12)) + ',%')
  AND (ISNULL(@Donator, '') = '' OR D.NAZEV = @Donator)
  AND (ISNULL(@Pecovatelka, '') = '' OR PP.PRAJM = @Pecovatelka)
GROUP BY K.ID, K.PRAJM, K.PRIJMENI, K.JMENO, K.ULICE, Y.ID, U.NAZEV, U.FAKULTATIVNI, U.BARVA, U.JEDNOTKA, U.OBEDOVY
ORDER BY K.PRIJMENI, K.JMENO, U.NAZEV
