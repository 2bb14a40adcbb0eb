-- params: @uzivatel, @pracovnik, @status
-- The worker card's events: the events (MSG_UDALOST, not deleted) that name the worker (MSG_INVOLVE 'PRACOVNIK'), with
-- the user @uzivatel's subscription (MSG_ODBER: ODBER_ID, star, read) and the severity in words as spMsgAlert gives it.
-- @status as CreateMsgStatusDictionary: 0 all, 1 current (from today on), 2 past.
SELECT U.ID AS ID, O.ID AS ODBER_ID, O.HVEZDICKA AS HVEZDICKA, U.PREDMET AS [Předmět],
  CAST(LEFT(CAST(U.BODY AS nvarchar(4000)), 30) AS varchar(30)) AS [Náhled textu], O.PRECTENO AS PRECTENO,
  U.DATUM_UDALOSTI AS [Datum], U.ZAVAZNOST AS ZAVAZNOST,
  CAST(CASE U.ZAVAZNOST WHEN 1 THEN 'poznámka' WHEN 2 THEN 'nedůležité' WHEN 3 THEN 'málo důležité' WHEN 4 THEN 'středně důležité'
    WHEN 5 THEN 'velmi důležité' END AS varchar(16)) AS [Závažnost],
  U.ORIGINATOR AS ORIGINATOR
FROM MSG_UDALOST U
  INNER JOIN MSG_INVOLVE I ON I.UDALOST = U.ID AND I.ENTITA = 'PRACOVNIK' AND I.ENTITA_ID = @pracovnik
  LEFT JOIN MSG_ODBER O ON O.UDALOST = U.ID AND O.UZIVATEL = @uzivatel AND O.DELETED = 0
WHERE U.DELETED = 0
  AND (ISNULL(@status, 0) = 0
    OR (@status = 1 AND U.DATUM_UDALOSTI >= DATEADD(day, DATEDIFF(day, 0, GETDATE()), 0))
    OR (@status = 2 AND U.DATUM_UDALOSTI < DATEADD(day, DATEDIFF(day, 0, GETDATE()), 0)))
ORDER BY U.DATUM_UDALOSTI DESC, U.ID DESC
