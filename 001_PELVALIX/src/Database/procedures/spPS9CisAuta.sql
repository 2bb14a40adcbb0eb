-- params:
-- The vehicles register (TypAgendy.Auta): every car (auto) with its consumption figures (summer/winter, town/road), fuel
-- and what its refuellings (TANKOVANI) give: the money and litres spent, the distance between the first and the last
-- tachometer reading and the last reading; the average consumption is the fuel bought after the first refuelling over that
-- distance.
SELECT A.ID AS ID, A.SPZ AS SPZ, A.POPIS AS Popis,
  A.LM AS [Spotřeba léto město], A.LS AS [Spotřeba léto silnice], A.ZM AS [Spotřeba zima město], A.ZS AS [Spotřeba zima silnice],
  P.NAZEV AS Palivo,
  (SELECT CAST(SUM(T.KC) AS money) FROM TANKOVANI T WHERE T.AUTO = A.ID) AS [Projeto (Kč)],
  (SELECT CAST(SUM(T.LITRU) AS money) FROM TANKOVANI T WHERE T.AUTO = A.ID) AS [Projeto PHM (l)],
  (SELECT MAX(T.TACHOMETR) - MIN(T.TACHOMETR) FROM TANKOVANI T WHERE T.AUTO = A.ID) AS [Projeto (km)],
  (SELECT MAX(T.TACHOMETR) FROM TANKOVANI T WHERE T.AUTO = A.ID) AS [Tachometr (km)],
  (SELECT CAST(CASE WHEN MAX(T.TACHOMETR) > MIN(T.TACHOMETR)
      THEN (SUM(T.LITRU) - (SELECT TOP 1 T1.LITRU FROM TANKOVANI T1 WHERE T1.AUTO = A.ID ORDER BY T1.TACHOMETR, T1.DATUM)) * 100.0 / (MAX(T.TACHOMETR) - MIN(T.TACHOMETR))
    END AS money) FROM TANKOVANI T WHERE T.AUTO = A.ID) AS [Prům. spotřeba (l/100 km)]
FROM auto A
  LEFT JOIN palivo P ON P.ID = A.PALIVO
ORDER BY A.SPZ
