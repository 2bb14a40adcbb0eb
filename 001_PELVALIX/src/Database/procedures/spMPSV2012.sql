-- params:
-- The year 2012 of spMPSV20XX.
EXEC spMPSV20XX @rok = 2012
