-- params: @klient
-- returns: int
-- The client's contract valid now (the latest one), or NULL.
(SELECT TOP 1 A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = @klient ORDER BY A.DZAHAJENI DESC)
