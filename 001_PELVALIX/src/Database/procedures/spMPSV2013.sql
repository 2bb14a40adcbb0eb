-- params:
-- The year 2013 of spMPSV20XX.
EXEC spMPSV20XX @rok = 2013
