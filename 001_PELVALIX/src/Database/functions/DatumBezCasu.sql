-- params: @Datum
-- returns: datetime
-- @Datum at midnight (the time of day cut off); frmPeePatch's prints pick the reader visits of a period by the day they began.
CAST(CAST(@Datum AS date) AS datetime)
