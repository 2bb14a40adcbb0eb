-- params: @PracovnikID, @DatumOd, @DatumDo
-- The lines of a worker's receipt for meals: his meals (OBEDYP) from @DatumOd through the day @DatumDo, one line per price.
SELECT CAST('Oběd' AS varchar(7)) AS NAZEV, CAST(SUM(O.POCET) AS money) AS POCETX, CAST(O.CENAOBEDA AS money) AS CENAX,
  CAST(SUM(O.POCET * O.CENAOBEDA) AS money) AS CELKEM
FROM OBEDYP O
WHERE O.PRACOVNIK = @PracovnikID AND O.DATUM >= @DatumOd AND O.DATUM < DATEADD(day, 1, @DatumDo)
GROUP BY O.CENAOBEDA
HAVING SUM(O.POCET) <> 0
ORDER BY O.CENAOBEDA
