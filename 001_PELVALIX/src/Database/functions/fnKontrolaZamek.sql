-- params: @datum
-- returns: bigint
-- How many locks of the records (KONTROLA_ZAMEK) lie on or after @datum: 0 when the records may still be locked to that
-- date (frmZamekKontrola).
(SELECT COUNT(*) FROM KONTROLA_ZAMEK Z WHERE Z.DATUM >= @datum)
