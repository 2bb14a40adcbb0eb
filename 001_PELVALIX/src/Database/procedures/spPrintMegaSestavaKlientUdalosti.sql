-- params: @id, @uzivatel
-- The full report's events: the coming events (from today on, not deleted) involving the client that @uzivatel subscribes to,
-- with the start of their text and their importance in words.
SELECT U.PREDMET AS PREDMET,
  CAST(SUBSTRING(U.BODY, 1, 30) AS varchar(30)) AS [TEXT],
  U.DATUM_UDALOSTI AS DATUM_UDALOSTI,
  CASE U.ZAVAZNOST WHEN 1 THEN 'poznámka' WHEN 2 THEN 'nedůležité' WHEN 3 THEN 'málo důležité' WHEN 4 THEN 'středně důležité'
    WHEN 5 THEN 'velmi důležité' END AS ZAVAZNOST
FROM MSG_UDALOST U
  INNER JOIN MSG_ODBER O ON O.UDALOST = U.ID AND O.UZIVATEL = @uzivatel AND O.DELETED = 0
WHERE U.DELETED = 0 AND U.DATUM_UDALOSTI >= DATEADD(day, DATEDIFF(day, 0, GETDATE()), 0)
  AND EXISTS (SELECT I.ID FROM MSG_INVOLVE I WHERE I.UDALOST = U.ID AND I.ENTITA = 'Klient' AND I.ENTITA_ID = @id)
ORDER BY U.DATUM_UDALOSTI
