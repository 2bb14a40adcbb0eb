-- params: @klient
-- returns: bit
-- A client may be anonymised when no contract of his is valid now.
CASE WHEN EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = @klient) THEN 0 ELSE 1 END
