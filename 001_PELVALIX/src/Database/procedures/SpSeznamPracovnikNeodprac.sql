-- params: @pracovnik, @filtr
-- The worker card's absences (NEODPRAC) of the worker, the latest first, with the day's name and the hours. @filtr as the
-- card's combo: 0 all, 1 the last 10, 2 this month, 3 the month before, 4 this year, 5 the year before.
SELECT X.ID, X.Od, X.Do, X.Den, CAST(X.Hodin AS money) AS Hodin, X.[Důvod]
FROM (SELECT N.ID AS ID, N.DATUMOD AS Od, N.DATUMDO AS Do,
    CAST(CASE DATEPART(weekday, N.DATUMOD) WHEN 1 THEN 'neděle' WHEN 2 THEN 'pondělí' WHEN 3 THEN 'úterý' WHEN 4 THEN 'středa'
      WHEN 5 THEN 'čtvrtek' WHEN 6 THEN 'pátek' ELSE 'sobota' END AS nvarchar(39)) AS Den,
    CAST(DATEDIFF(minute, N.DATUMOD, N.DATUMDO) / 60.0 AS money) AS Hodin, N.DUVOD AS [Důvod],
    (SELECT COUNT(*) FROM NEODPRAC N2 WHERE N2.PRACOVNIK = N.PRACOVNIK AND (N2.DATUMOD > N.DATUMOD OR (N2.DATUMOD = N.DATUMOD AND N2.ID > N.ID))) AS PORADI
  FROM NEODPRAC N
  WHERE N.PRACOVNIK = @pracovnik) X
WHERE ISNULL(@filtr, 0) = 0
  OR (@filtr = 1 AND X.PORADI < 10)
  OR (@filtr = 2 AND X.Od >= DATEADD(month, DATEDIFF(month, 0, GETDATE()), 0) AND X.Od < DATEADD(month, DATEDIFF(month, 0, GETDATE()) + 1, 0))
  OR (@filtr = 3 AND X.Od >= DATEADD(month, DATEDIFF(month, 0, GETDATE()) - 1, 0) AND X.Od < DATEADD(month, DATEDIFF(month, 0, GETDATE()), 0))
  OR (@filtr = 4 AND YEAR(X.Od) = YEAR(GETDATE()))
  OR (@filtr = 5 AND YEAR(X.Od) = YEAR(GETDATE()) - 1)
ORDER BY X.Od DESC, X.ID DESC
