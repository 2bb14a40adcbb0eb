-- params: @Datum
-- The worked shifts (ODPRAC) on the day @Datum (those that overlap it), with the worker, the hours and the time span; the
-- dashboard's "at work today" tile counts their workers.
SELECT X.ID AS ID,
  P.PRAJM AS PRACOVNIK,
  P.OSCIS AS OSCIS,
  X.DATUMOD AS CASOD,
  X.DATUMDO AS CASDO,
  CAST(DATEDIFF(minute, X.DATUMOD, X.DATUMDO) / 60.0 AS money) AS HODIN,
  CONVERT(varchar(5), X.DATUMOD, 108) + ' - ' + CONVERT(varchar(5), X.DATUMDO, 108) AS CAS_HHMM,
  X.POZNAMKA AS POZNAMKA
FROM ODPRAC X
  INNER JOIN PRACOVNIK P ON P.ID = X.PRACOVNIK
WHERE X.DATUMOD < DATEADD(day, DATEDIFF(day, 0, @Datum) + 1, 0) AND X.DATUMDO >= DATEADD(day, DATEDIFF(day, 0, @Datum), 0)
ORDER BY P.PRIJMENI, P.JMENO, X.DATUMOD
