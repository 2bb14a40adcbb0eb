-- params:
-- The year 2014 of spMPSV20XX.
EXEC spMPSV20XX @rok = 2014
