-- params: @Rozpis
-- Service portfolio (rptPortfolio): the combinations of services (UKONY, the names of the services of the client's current
-- contract, dbo.fnAktualniSmlouva, in alphabetical order joined by ', ') with the count of clients that have each (POCETKLIENTU);
-- with @Rozpis = 1 (rptPortfolioRozpis) the clients themselves (PRAJM) under their combination.
CREATE TABLE #u (KLIENT int, NAZEV varchar(150), PORADI int)
INSERT INTO #u (KLIENT, NAZEV, PORADI)
SELECT K.ID, U.NAZEV, ROW_NUMBER() OVER (PARTITION BY K.ID ORDER BY U.NAZEV)
FROM KLIENT K
  INNER JOIN UKONY Y ON Y.ROZHODNUTI = dbo.fnAktualniSmlouva(K.ID)
  INNER JOIN UKON U ON U.ID = Y.UKON
CREATE TABLE #k (KLIENT int, UKONY varchar(4000))
INSERT INTO #k (KLIENT, UKONY) SELECT KLIENT, NAZEV FROM #u WHERE PORADI = 1
DECLARE @i int
SET @i = 2
WHILE EXISTS (SELECT 1 FROM #u WHERE PORADI = @i)
BEGIN
  UPDATE #k SET UKONY = UKONY + ', ' + (SELECT #u.NAZEV FROM #u WHERE #u.KLIENT = #k.KLIENT AND #u.PORADI = @i)
  WHERE EXISTS (SELECT 1 FROM #u WHERE #u.KLIENT = #k.KLIENT AND #u.PORADI = @i);
  SET @i = @i + 1
END
IF ISNULL(@Rozpis, 0) = 1
BEGIN
  SELECT #k.UKONY AS UKONY, K.PRAJM AS PRAJM FROM #k INNER JOIN KLIENT K ON K.ID = #k.KLIENT ORDER BY #k.UKONY, K.PRIJMENI, K.JMENO
END
ELSE
BEGIN
  SELECT UKONY AS UKONY, COUNT(*) AS POCETKLIENTU FROM #k GROUP BY UKONY ORDER BY COUNT(*) DESC, UKONY
END
DROP TABLE #u
DROP TABLE #k
