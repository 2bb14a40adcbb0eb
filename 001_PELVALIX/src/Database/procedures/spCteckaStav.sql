-- params: @DatumOd, @DatumDo
-- The state of the readers used (rptCteckyStav): for each reader with scans (CTECKADATA) from @DatumOd through the day
-- @DatumDo, its worker (as spCteckyPodleStazeni) and four criteria in order, each with its value, state (0 fine, 1 warning,
-- 2 critical) and a description: the last download (CTECKA.PosledniPripojeni; over a week ago 1, over a month 2), the
-- reader's clock against the computer's at that download (CasVeCtecce; over 5 minutes 1, over an hour 2), the scans not yet
-- processed (pairing codes aside, as the dashboard counts them; any: 1) and those with no worker (BC_STRID '0', see
-- spCteckyPracovnici; any: 2); MAX_STAV is the reader's worst state.
CREATE TABLE #stav (DeviceID int, PRACOVNIK nvarchar(36), PORADI int, KRITERIUM varchar(29), HODNOTA nvarchar(100), STAV int, POPISEK varchar(44))
INSERT INTO #stav (DeviceID, PRACOVNIK, PORADI, KRITERIUM, HODNOTA, STAV, POPISEK)
SELECT C.DeviceID, NULL, 1, 'Poslední stažení dat',
  ISNULL(CONVERT(varchar(10), C.PosledniPripojeni, 104) + ' ' + CONVERT(varchar(5), C.PosledniPripojeni, 108), 'nikdy'),
  CASE WHEN C.PosledniPripojeni >= DATEADD(day, -7, GETDATE()) THEN 0 WHEN C.PosledniPripojeni >= DATEADD(day, -30, GETDATE()) THEN 1 ELSE 2 END,
  CASE WHEN C.PosledniPripojeni >= DATEADD(day, -7, GETDATE()) THEN 'Data stažena během posledního týdne'
    WHEN C.PosledniPripojeni >= DATEADD(day, -30, GETDATE()) THEN 'Data nestažena déle než týden' ELSE 'Data nestažena déle než měsíc' END
FROM CTECKA C
WHERE EXISTS (SELECT D.ID FROM CTECKADATA D WHERE D.CTECKA = C.ID AND D.BC_TIMESTAMP >= @DatumOd AND D.BC_TIMESTAMP < DATEADD(day, 1, @DatumDo))
INSERT INTO #stav (DeviceID, PRACOVNIK, PORADI, KRITERIUM, HODNOTA, STAV, POPISEK)
SELECT C.DeviceID, NULL, 2, 'Čas ve čtečce',
  ISNULL(CAST(ABS(DATEDIFF(minute, C.PosledniPripojeni, C.CasVeCtecce)) AS varchar(12)) + ' min', 'neznámý'),
  CASE WHEN ABS(DATEDIFF(minute, C.PosledniPripojeni, C.CasVeCtecce)) <= 5 THEN 0 WHEN ABS(DATEDIFF(minute, C.PosledniPripojeni, C.CasVeCtecce)) <= 60 THEN 1 ELSE 2 END,
  CASE WHEN ABS(DATEDIFF(minute, C.PosledniPripojeni, C.CasVeCtecce)) <= 5 THEN 'Čas ve čtečce odpovídá'
    WHEN ABS(DATEDIFF(minute, C.PosledniPripojeni, C.CasVeCtecce)) <= 60 THEN 'Čas ve čtečce se liší o více než 5 minut' ELSE 'Čas ve čtečce se liší o více než hodinu' END
FROM CTECKA C
WHERE C.DeviceID IN (SELECT S.DeviceID FROM #stav S)
INSERT INTO #stav (DeviceID, PRACOVNIK, PORADI, KRITERIUM, HODNOTA, STAV, POPISEK)
SELECT C.DeviceID, NULL, 3, 'Nezpracované záznamy', CAST(COUNT(D.ID) AS varchar(12)),
  CASE WHEN COUNT(D.ID) = 0 THEN 0 ELSE 1 END,
  CASE WHEN COUNT(D.ID) = 0 THEN 'Všechny záznamy jsou zpracovány' ELSE 'Čtečka má nezpracované záznamy' END
FROM CTECKA C
  LEFT JOIN CTECKADATA D ON D.CTECKA = C.ID AND D.ZPRACOVANO = 0 AND (D.BC_BARDATA NOT LIKE '%|P|%' OR D.BC_BARDATA LIKE '%UNIV%')
WHERE C.DeviceID IN (SELECT S.DeviceID FROM #stav S)
GROUP BY C.DeviceID
INSERT INTO #stav (DeviceID, PRACOVNIK, PORADI, KRITERIUM, HODNOTA, STAV, POPISEK)
SELECT C.DeviceID, NULL, 4, 'Záznamy bez pracovníka', CAST(COUNT(D.ID) AS varchar(12)),
  CASE WHEN COUNT(D.ID) = 0 THEN 0 ELSE 2 END,
  CASE WHEN COUNT(D.ID) = 0 THEN 'Všechny záznamy mají pracovníka' ELSE 'Čtečka není spárována s pracovníkem' END
FROM CTECKA C
  LEFT JOIN CTECKADATA D ON D.CTECKA = C.ID AND D.ZPRACOVANO = 0 AND D.BC_STRID = '0'
    AND (D.BC_BARDATA NOT LIKE '%|P|%' OR D.BC_BARDATA LIKE '%UNIV%')
WHERE C.DeviceID IN (SELECT S.DeviceID FROM #stav S)
GROUP BY C.DeviceID
SELECT S.DeviceID AS DeviceID, W.pracovnik AS PRACOVNIK, S.PORADI AS PORADI, S.KRITERIUM AS KRITERIUM, S.HODNOTA AS HODNOTA,
  S.STAV AS STAV, S.POPISEK AS POPISEK, (SELECT MAX(M.STAV) FROM #stav M WHERE M.DeviceID = S.DeviceID) AS MAX_STAV
FROM #stav S
  LEFT JOIN (SELECT C.DeviceID AS DeviceID, (SELECT PR.PRAJM FROM PRACOVNIK PR WHERE PR.ID = ISNULL(
      (SELECT TOP 1 CAST(D.BC_STRID AS int) FROM CTECKADATA D WHERE D.CTECKA = C.ID AND ISNUMERIC(D.BC_STRID) = 1 AND D.BC_STRID <> '0' ORDER BY D.ID DESC),
      (SELECT TOP 1 P.PRACOVNIK FROM CTECKAPAROVANI P WHERE P.CTECKA = C.ID ORDER BY P.DATUM DESC, P.ID DESC))) AS pracovnik
    FROM CTECKA C) W ON W.DeviceID = S.DeviceID
ORDER BY S.DeviceID, S.PORADI
DROP TABLE #stav
