-- params: @uzivatel, @klient, @status
-- The client card's events tab: the events (MSG_UDALOST, not deleted) that involve the client (MSG_INVOLVE 'Klient'), with
-- @uzivatel's subscription (MSG_ODBER: read, star); @status 1 only current (from today on), 2 only past, else all.
SELECT U.ID AS ID,
  O.ID AS ODBER_ID,
  O.HVEZDICKA AS HVEZDICKA,
  U.PREDMET AS [Předmět],
  CAST(SUBSTRING(U.BODY, 1, 30) AS varchar(30)) AS [Náhled textu],
  O.PRECTENO AS PRECTENO,
  U.DATUM_UDALOSTI AS [Datum],
  U.ZAVAZNOST AS ZAVAZNOST,
  CASE U.ZAVAZNOST WHEN 1 THEN 'poznámka' WHEN 2 THEN 'nedůležité' WHEN 3 THEN 'málo důležité' WHEN 4 THEN 'středně důležité'
    WHEN 5 THEN 'velmi důležité' END AS [Závažnost],
  U.ORIGINATOR AS ORIGINATOR
FROM MSG_UDALOST U
  LEFT JOIN MSG_ODBER O ON O.UDALOST = U.ID AND O.UZIVATEL = @uzivatel AND O.DELETED = 0
WHERE U.DELETED = 0
  AND EXISTS (SELECT I.ID FROM MSG_INVOLVE I WHERE I.UDALOST = U.ID AND I.ENTITA = 'Klient' AND I.ENTITA_ID = @klient)
  AND (ISNULL(@status, 0) NOT IN (1, 2) OR (@status = 1 AND U.DATUM_UDALOSTI >= DATEADD(day, DATEDIFF(day, 0, GETDATE()), 0))
    OR (@status = 2 AND U.DATUM_UDALOSTI < DATEADD(day, DATEDIFF(day, 0, GETDATE()), 0)))
ORDER BY U.DATUM_UDALOSTI DESC
