-- params: @datumOd, @datumDo, @SeznamID
-- The workers' meals print (the workers register's Tisk › Obědy pracovníků): for the workers whose IDs the comma-separated
-- @SeznamID lists, their meals (OBEDYP) from @datumOd through the day @datumDo per worker and price: count and total.
SELECT P.PRAJM AS PRAJM, CAST(OP.CENAOBEDA AS money) AS CENA, CAST(SUM(OP.POCET) AS money) AS POCET,
  CAST(SUM(OP.POCET * ISNULL(OP.CENAOBEDA, 0)) AS money) AS CELKEM
FROM OBEDYP OP
  INNER JOIN PRACOVNIK P ON P.ID = OP.PRACOVNIK
WHERE ',' + ISNULL(@SeznamID, '') + ',' LIKE '%,' + CAST(P.ID AS varchar(12)) + ',%'
  AND OP.DATUM >= @datumOd AND OP.DATUM < DATEADD(day, 1, @datumDo) AND OP.POCET > 0
GROUP BY P.ID, P.PRAJM, P.PRIJMENI, P.JMENO, OP.CENAOBEDA
ORDER BY P.PRIJMENI, P.JMENO, OP.CENAOBEDA
