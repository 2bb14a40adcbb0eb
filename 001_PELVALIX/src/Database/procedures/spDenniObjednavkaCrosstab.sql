-- params: @Datum, @SkupinaTras
-- The daily meal order in a table (rptCrosstab, built by modul.CrosstabCanvas from the columns): per route of the group
-- @SkupinaTras (skupina, trasa: the route the meal goes by on @Datum) one column per meal type (CISOBEDA, named by NAZEV,
-- in ID order) with the count of its meals: clients' care records (PECE) of meal services, workers' OBEDYP and outside
-- diners' OBEDYC, each with a count above 0.
DECLARE @sql nvarchar(4000), @id int, @nazev varchar(50)
SET @sql = N'SELECT T.SKUPINA AS skupina, T.NAZEV AS trasa'
SELECT @id = MIN(ID) FROM CISOBEDA
WHILE @id IS NOT NULL
BEGIN
  SELECT @nazev = NAZEV FROM CISOBEDA WHERE ID = @id
  SET @sql = @sql + N', CAST(SUM(CASE WHEN D.CISOBEDA = ' + CAST(@id AS nvarchar(5)) + N' THEN D.POCET ELSE 0 END) AS int) AS [' + REPLACE(ISNULL(@nazev, N''), N']', N']]') + N']'
  SELECT @id = MIN(ID) FROM CISOBEDA WHERE ID > @id
END
SET @sql = @sql + N' FROM (SELECT PE.TRASA AS TRASA, PE.CISOBEDA AS CISOBEDA, PE.POCET AS POCET FROM PECE PE
    INNER JOIN UKONY Y ON Y.ID = PE.UKONY INNER JOIN UKON U ON U.ID = Y.UKON
    WHERE U.OBEDOVY = 1 AND PE.POCET > 0 AND PE.DATUM >= @Datum AND PE.DATUM < DATEADD(day, 1, @Datum)
  UNION ALL SELECT OP.TRASA, OP.CISOBEDA, OP.POCET FROM OBEDYP OP WHERE OP.POCET > 0 AND OP.DATUM >= @Datum AND OP.DATUM < DATEADD(day, 1, @Datum)
  UNION ALL SELECT OC.TRASA, OC.CISOBEDA, OC.POCET FROM OBEDYC OC WHERE OC.POCET > 0 AND OC.DATUM >= @Datum AND OC.DATUM < DATEADD(day, 1, @Datum)) D
  INNER JOIN TRASY T ON T.ID = D.TRASA
WHERE T.SKUPINA = @SkupinaTras
GROUP BY T.SKUPINA, T.NAZEV
ORDER BY T.NAZEV'
EXEC sp_executesql @sql, N'@Datum datetime, @SkupinaTras nvarchar(128)', @Datum = @Datum, @SkupinaTras = @SkupinaTras
