-- params: @uzivatel, @status, @entita, @skupina1, @skupina2
-- The event inbox (frmSchranka): the events the user @uzivatel subscribes to (MSG_ODBER, neither deleted), with his subscription's
-- read flag, star, severity and reminder. @status 0 all, 1 current (the event's day is today or later), 2 past ones; @entita
-- 'KLIENT' or 'PRACOVNIK' only events that involve such a person (MSG_INVOLVE), empty any; @skupina1, @skupina2 the event's
-- groups (empty: any). Newest events first.
SELECT U.ID AS ID, O.ID AS ODBER_ID, U.PREDMET AS PREDMET, U.BODY AS BODY, U.DATUM_VYTVORENI AS DATUM_VYTVORENI,
  U.ORIGINATOR AS ORIGINATOR, U.DATUM_UDALOSTI AS DATUM_UDALOSTI, U.ZAVAZNOST AS ZAVAZNOST,
  CASE U.ZAVAZNOST WHEN 1 THEN 'poznámka' WHEN 2 THEN 'nedůležité' WHEN 3 THEN 'málo důležité' WHEN 4 THEN 'středně důležité'
    WHEN 5 THEN 'velmi důležité' END AS ZAVAZNOST_TEXT,
  U.SKUPINA1 AS SKUPINA1, U.SKUPINA2 AS SKUPINA2,
  O.PRECTENO AS PRECTENO, O.HVEZDICKA AS HVEZDICKA, O.SEVERITY AS SEVERITY, O.NOTIFIKACE AS NOTIFIKACE
FROM MSG_ODBER O
  INNER JOIN MSG_UDALOST U ON U.ID = O.UDALOST
WHERE O.UZIVATEL = @uzivatel AND O.DELETED = 0 AND U.DELETED = 0
  AND (ISNULL(@status, 0) = 0
    OR (@status = 1 AND U.DATUM_UDALOSTI >= DATEADD(day, DATEDIFF(day, 0, GETDATE()), 0))
    OR (@status = 2 AND U.DATUM_UDALOSTI < DATEADD(day, DATEDIFF(day, 0, GETDATE()), 0)))
  AND (ISNULL(@entita, '') = '' OR EXISTS (SELECT 1 FROM MSG_INVOLVE I WHERE I.UDALOST = U.ID AND I.ENTITA = @entita))
  AND (ISNULL(@skupina1, '') = '' OR U.SKUPINA1 = @skupina1)
  AND (ISNULL(@skupina2, '') = '' OR U.SKUPINA2 = @skupina2)
ORDER BY U.DATUM_UDALOSTI DESC
