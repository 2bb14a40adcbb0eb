-- params:
-- The year 2015 of spMPSV20XX.
EXEC spMPSV20XX @rok = 2015
