-- params: @pracovnik
-- The worker card's medical examinations (ZDRAVOTNIPROHLIDKA) of the worker, the latest first, done or not.
SELECT Z.ID AS ID, Z.DATUM AS [Datum], Z.HOTOVO AS [Hotovo]
FROM ZDRAVOTNIPROHLIDKA Z
WHERE Z.PRACOVNIK = @pracovnik
ORDER BY Z.DATUM DESC, Z.ID DESC
