-- params: @uzivatel
-- Report "Nadcházející události" (rptMsgAktualni): the events the user subscribes to whose day is today or later, soonest first,
-- with the days left until each (ZBYVA_DNU). The report's sub-report lists who each event involves (spPrintMsgInvolved ID).
SELECT U.ID AS ID, U.PREDMET AS PREDMET, U.BODY AS BODY, U.DATUM_UDALOSTI AS DATUM_UDALOSTI, U.ORIGINATOR AS ORIGINATOR,
  CASE U.ZAVAZNOST WHEN 1 THEN 'poznámka' WHEN 2 THEN 'nedůležité' WHEN 3 THEN 'málo důležité' WHEN 4 THEN 'středně důležité'
    WHEN 5 THEN 'velmi důležité' END AS ZAVAZNOST_TEXT,
  U.SKUPINA1 AS SKUPINA1, U.SKUPINA2 AS SKUPINA2, DATEDIFF(day, GETDATE(), U.DATUM_UDALOSTI) AS ZBYVA_DNU
FROM MSG_ODBER O
  INNER JOIN MSG_UDALOST U ON U.ID = O.UDALOST
WHERE O.UZIVATEL = @uzivatel AND O.DELETED = 0 AND U.DELETED = 0
  AND U.DATUM_UDALOSTI >= DATEADD(day, DATEDIFF(day, 0, GETDATE()), 0)
ORDER BY U.DATUM_UDALOSTI
