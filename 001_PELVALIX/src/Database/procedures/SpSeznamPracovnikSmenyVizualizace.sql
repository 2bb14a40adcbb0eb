-- params: @DatumOd, @DatumDo, @pracovnik
-- The shift visualisation (frmSmenyVizualizace): the worked shifts (ODPRAC, TYP 'O') and the absences (NEODPRAC, TYP 'N')
-- that overlap the days @DatumOd through @DatumDo, of the worker @pracovnik (0 or empty: every worker), with the note or the
-- reason of absence as POPIS.
SELECT X.TYP, X.ID, X.DATUMOD, X.DATUMDO, X.PRACOVNIK_ID, X.PRACOVNIK, X.POPIS
FROM (SELECT CAST('O' AS varchar(1)) AS TYP, O.ID AS ID, O.DATUMOD AS DATUMOD, O.DATUMDO AS DATUMDO, P.ID AS PRACOVNIK_ID, P.PRAJM AS PRACOVNIK,
    CAST(O.POZNAMKA AS varchar(255)) AS POPIS
  FROM ODPRAC O INNER JOIN PRACOVNIK P ON P.ID = O.PRACOVNIK
  WHERE O.DATUMOD < DATEADD(day, DATEDIFF(day, 0, @DatumDo) + 1, 0) AND O.DATUMDO >= DATEADD(day, DATEDIFF(day, 0, @DatumOd), 0)
    AND (ISNULL(@pracovnik, 0) = 0 OR O.PRACOVNIK = @pracovnik)
  UNION ALL
  SELECT 'N', N.ID, N.DATUMOD, N.DATUMDO, P.ID, P.PRAJM, CAST(N.DUVOD AS varchar(255))
  FROM NEODPRAC N INNER JOIN PRACOVNIK P ON P.ID = N.PRACOVNIK
  WHERE N.DATUMOD < DATEADD(day, DATEDIFF(day, 0, @DatumDo) + 1, 0) AND N.DATUMDO >= DATEADD(day, DATEDIFF(day, 0, @DatumOd), 0)
    AND (ISNULL(@pracovnik, 0) = 0 OR N.PRACOVNIK = @pracovnik)) X
ORDER BY X.DATUMOD, X.PRACOVNIK
