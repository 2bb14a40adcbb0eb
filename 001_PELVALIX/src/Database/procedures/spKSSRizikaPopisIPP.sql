-- params: @klient, @ukon
-- For a social service card's item: the description and risks that the client's latest care plan (revize) gives the service.
SELECT Y.RIZIKA AS RIZIKA,
  Y.POPIS AS POPIS
FROM UKONYR Y
WHERE Y.UKON = @ukon
  AND Y.REVIZE = (SELECT TOP 1 R.ID FROM revize R WHERE R.KLIENT = @klient ORDER BY R.DATUM DESC, R.ID DESC)
