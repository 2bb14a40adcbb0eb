-- params: @DatumOd, @DatumDo, @Interval, @Okrsek
-- Clients whose birthday falls between @DatumOd and @DatumDo (within one year) and whose age then is a multiple of @Interval.
SELECT K.ID AS ID, K.TITUL AS TITUL,
  ISNULL(K.PRIJMENI, '') + ' ' + ISNULL(K.JMENO, '') AS PRAJM,
  ISNULL(K.ULICE, '') + ', ' + ISNULL(K.MESTO, '') AS ADRESA,
  YEAR(@DatumOd) - YEAR(K.NAROZENDNE) AS LET,
  O.NAZEV AS OKRSEK,
  K.NAROZENDNE AS NAROZENDNE
FROM KLIENT K
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
WHERE K.NAROZENDNE IS NOT NULL AND K.ANONYM = 0
  AND MONTH(K.NAROZENDNE) * 100 + DAY(K.NAROZENDNE) BETWEEN MONTH(@DatumOd) * 100 + DAY(@DatumOd) AND MONTH(@DatumDo) * 100 + DAY(@DatumDo)
  AND (YEAR(@DatumOd) - YEAR(K.NAROZENDNE)) % ISNULL(NULLIF(@Interval, 0), 1) = 0
  AND EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)
  AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
ORDER BY MONTH(K.NAROZENDNE), DAY(K.NAROZENDNE)
