-- params: @datum
-- returns: bigint
-- How many locks of the care plans (REVIZE_ZAMEK) lie on or after @datum: 0 when the plans may still be locked to that
-- date (frmZamekIPP).
(SELECT COUNT(*) FROM REVIZE_ZAMEK Z WHERE Z.DATUM >= @datum)
