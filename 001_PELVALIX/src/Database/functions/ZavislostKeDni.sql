-- params: @klient, @datum
-- returns: int
-- The client's degree of dependency (ZAVISLOST.STUPEN) on the day @datum: that of his latest record dated by then, or NULL.
(SELECT TOP 1 Z.STUPEN FROM ZAVISLOST Z WHERE Z.KLIENT = @klient AND Z.DATUM < DATEADD(day, 1, @datum) ORDER BY Z.DATUM DESC, Z.ID DESC)
