-- params: @pracovnik
-- Report "Události pracovníka" (rptUdalostInvolve): every event that involves the worker @pracovnik, in date order, with the days
-- left until each (negative for past ones).
SELECT U.ID AS ID, U.PREDMET AS PREDMET, U.BODY AS BODY, U.DATUM_UDALOSTI AS DATUM_UDALOSTI, U.ORIGINATOR AS ORIGINATOR,
  CASE U.ZAVAZNOST WHEN 1 THEN 'poznámka' WHEN 2 THEN 'nedůležité' WHEN 3 THEN 'málo důležité' WHEN 4 THEN 'středně důležité'
    WHEN 5 THEN 'velmi důležité' END AS ZAVAZNOST_TEXT,
  U.SKUPINA1 AS SKUPINA1, U.SKUPINA2 AS SKUPINA2, DATEDIFF(day, GETDATE(), U.DATUM_UDALOSTI) AS ZBYVA_DNU
FROM MSG_UDALOST U
WHERE U.DELETED = 0 AND EXISTS (SELECT 1 FROM MSG_INVOLVE I WHERE I.UDALOST = U.ID AND I.ENTITA = 'PRACOVNIK' AND I.ENTITA_ID = @pracovnik)
ORDER BY U.DATUM_UDALOSTI
