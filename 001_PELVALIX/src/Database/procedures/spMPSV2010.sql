-- params:
-- The year 2010 of spMPSV20XX.
EXEC spMPSV20XX @rok = 2010
