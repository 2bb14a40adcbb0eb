-- params:
-- The year 2016 of spMPSV20XX.
EXEC spMPSV20XX @rok = 2016
