-- params: @SeznamID, @datumOd, @datumDo
-- The workers' training print (the workers register's Tisk › Vzdělávání pracovníků): for the workers whose IDs the
-- comma-separated @SeznamID lists, the training activities they took part in, held from @datumOd through the day @datumDo.
SELECT P.PRAJM AS PRAJM, V.DATUM AS DATUM, V.NAZEV AS VZDELAVANI,
  (SELECT F.FORMA FROM vwVzdelavaciAktivityFormy F WHERE F.ID = V.FORMA) AS FORMA, V.HODINY AS HODINY
FROM VZDELAVANI_PRACOVNIK VP
  INNER JOIN VZDELAVANI V ON V.ID = VP.VZDELAVANI
  INNER JOIN PRACOVNIK P ON P.ID = VP.PRACOVNIK
WHERE ',' + ISNULL(@SeznamID, '') + ',' LIKE '%,' + CAST(P.ID AS varchar(12)) + ',%'
  AND (@datumOd IS NULL OR V.DATUM >= @datumOd) AND (@datumDo IS NULL OR V.DATUM < DATEADD(day, 1, @datumDo))
ORDER BY P.PRIJMENI, P.JMENO, V.DATUM
