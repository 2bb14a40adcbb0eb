-- params: @TrasaID, @Datum
-- The day's delivery list of a route (rptTrasy from the daily order, the route map): everyone whose meal of @Datum (count
-- above 0) goes by the route @TrasaID: clients (care records PECE of meal services) in their order on the route (PORADIVS
-- on working days, PORADINE on weekends and holidays), then outside diners (OBEDYC) and workers (OBEDYP) by name; name,
-- address, D for a couple (DVOJAK) and for a diabetic meal (DIA), K with a loaned key, 'ano' when the meal is left behind
-- the door, floor, the organiser's note and the day's meal type.
SELECT D.PRAJM AS PRAJM, D.ULICEX AS ULICEX, D.MESTOX AS MESTOX, D.PSCX AS PSCX, D.DVOJAK AS DVOJAK, D.DIA AS DIA, D.KLICEK AS [KEY],
  D.PORADI AS PORADI, D.VEDVERI AS ZADVERMI, D.PATRO AS PATRO, D.POZN AS POZNAMKA, C.NAZEV AS TYPOBEDA
FROM (SELECT 1 AS SKUPINA, K.PRAJM AS PRAJM, K.ULICE AS ULICEX, K.MESTO AS MESTOX, K.PSC AS PSCX,
      CASE WHEN K.DVOJICE = 1 THEN 'D' ELSE '' END AS DVOJAK, CASE WHEN K.DIAOBED = 1 THEN 'D' ELSE '' END AS DIA,
      CASE WHEN K.KLIC IS NULL THEN '' ELSE 'K' END AS KLICEK,
      CASE WHEN dbo.fnJeSoNeSv(@Datum) = 1 THEN K.PORADINE ELSE K.PORADIVS END AS PORADI,
      CASE WHEN K.ZADVERMI = 1 THEN 'ano' ELSE '' END AS VEDVERI, K.PATRO AS PATRO, K.POZNAMKA2 AS POZN, PE.CISOBEDA AS TYP
    FROM PECE PE
      INNER JOIN UKONY Y ON Y.ID = PE.UKONY
      INNER JOIN UKON U ON U.ID = Y.UKON
      INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
      INNER JOIN KLIENT K ON K.ID = R.KLIENT
    WHERE U.OBEDOVY = 1 AND PE.TRASA = @TrasaID AND PE.POCET > 0 AND PE.DATUM >= @Datum AND PE.DATUM < DATEADD(day, 1, @Datum)
  UNION ALL
  SELECT 2, CV.PRAJM, CV.ULICE, CV.MESTO, CV.PSC, '', CASE WHEN CV.DIAOBED = 1 THEN 'D' ELSE '' END, '', NULL, '', NULL, NULL, OC.CISOBEDA
    FROM OBEDYC OC INNER JOIN CIVILISTA CV ON CV.ID = OC.CIVILISTA
    WHERE OC.TRASA = @TrasaID AND OC.POCET > 0 AND OC.DATUM >= @Datum AND OC.DATUM < DATEADD(day, 1, @Datum)
  UNION ALL
  SELECT 3, P.PRAJM, P.ULICE, P.MESTO, P.PSC, '', CASE WHEN P.DIAOBED = 1 THEN 'D' ELSE '' END, '', NULL, '', NULL, NULL, OP.CISOBEDA
    FROM OBEDYP OP INNER JOIN PRACOVNIK P ON P.ID = OP.PRACOVNIK
    WHERE OP.TRASA = @TrasaID AND OP.POCET > 0 AND OP.DATUM >= @Datum AND OP.DATUM < DATEADD(day, 1, @Datum)) D
  LEFT JOIN CISOBEDA C ON C.ID = D.TYP
ORDER BY D.SKUPINA, D.PORADI, D.PRAJM
