-- params: @date
-- returns: int
-- Seconds between the client's local time @date and the server's clock.
ABS(DATEDIFF(second, @date, GETDATE()))
