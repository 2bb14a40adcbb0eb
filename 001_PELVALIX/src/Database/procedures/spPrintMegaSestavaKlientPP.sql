-- params: @id
-- The full report's care allowance: the client's records (ZAVISLOST), newest first, with the degree in words.
SELECT Z.DATUM AS DATUM,
  CASE Z.STUPEN WHEN 0 THEN 'bez příspěvku' WHEN 1 THEN 'I (lehká závislost)' WHEN 2 THEN 'II (středně těžká závislost)'
    WHEN 3 THEN 'III (těžká závislost)' WHEN 4 THEN 'IV (úplná závislost)' END AS STUPEN
FROM ZAVISLOST Z
WHERE Z.KLIENT = @id
ORDER BY Z.DATUM DESC
