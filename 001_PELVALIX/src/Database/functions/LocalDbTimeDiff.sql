-- params: @date
-- Seconds between the client's local time @date and the server's clock.
RETURN ABS(DATEDIFF(second, @date, GETDATE()))
