-- params: @Datum
-- returns: int
-- 1 when @Datum is a Saturday, a Sunday or a holiday (SVATKY), else 0 (as modul.JeSoNeSv); 1 January 1900 was a Monday.
CASE WHEN DATEDIFF(day, '19000101', @Datum) % 7 >= 5 OR EXISTS (SELECT S.ID FROM SVATKY S WHERE S.DATUM = @Datum) THEN 1 ELSE 0 END
