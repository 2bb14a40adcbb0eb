-- params: @klient
-- The client's contract valid now (the latest one), or NULL.
RETURN (SELECT TOP 1 A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = @klient ORDER BY A.DZAHAJENI DESC)
