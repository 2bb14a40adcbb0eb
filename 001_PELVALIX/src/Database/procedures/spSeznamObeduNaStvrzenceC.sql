-- params: @CivilistaID, @DatumOd, @DatumDo
-- The lines of an outside diner's receipt and invoice for meals: his meals (OBEDYC) from @DatumOd through the day @DatumDo,
-- one line per price.
SELECT CAST('Oběd' AS varchar(7)) AS NAZEV, CAST(SUM(O.POCET) AS money) AS POCETX, CAST(O.CENAOBEDA AS money) AS CENAX,
  CAST(SUM(O.POCET * O.CENAOBEDA) AS money) AS CELKEM
FROM OBEDYC O
WHERE O.CIVILISTA = @CivilistaID AND O.DATUM >= @DatumOd AND O.DATUM < DATEADD(day, 1, @DatumDo)
GROUP BY O.CENAOBEDA
HAVING SUM(O.POCET) <> 0
ORDER BY O.CENAOBEDA
