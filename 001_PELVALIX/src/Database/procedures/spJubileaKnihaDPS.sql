-- params: @DatumOd, @DatumDo, @Interval, @DPS
-- Residents of the sheltered housing (KNIHADPS, living there now) of the house named @DPS (empty: all) whose birthday falls
-- between @DatumOd and @DatumDo (within one year) and whose age then is a multiple of @Interval.
SELECT B.PRAJM AS PRAJM,
  ISNULL(D.ULICE, '') + ', ' + ISNULL(D.MESTO, '') + CASE WHEN B.CBYTU IS NULL THEN '' ELSE ', byt ' + CAST(B.CBYTU AS varchar(6)) END AS ADRESA,
  YEAR(@DatumOd) - YEAR(B.NAROZENDNE) AS LET,
  D.NAZEV AS PRACOVISTE,
  B.NAROZENDNE AS NAROZENDNE
FROM KNIHADPS B
  LEFT JOIN PRACOVISTE D ON D.ID = B.DPS
WHERE B.NAROZENDNE IS NOT NULL
  AND MONTH(B.NAROZENDNE) * 100 + DAY(B.NAROZENDNE) BETWEEN MONTH(@DatumOd) * 100 + DAY(@DatumOd) AND MONTH(@DatumDo) * 100 + DAY(@DatumDo)
  AND (YEAR(@DatumOd) - YEAR(B.NAROZENDNE)) % ISNULL(NULLIF(@Interval, 0), 1) = 0
  AND (B.KONEC IS NULL OR B.KONEC >= GETDATE())
  AND (ISNULL(@DPS, '') = '' OR D.NAZEV = @DPS)
ORDER BY MONTH(B.NAROZENDNE), DAY(B.NAROZENDNE)
