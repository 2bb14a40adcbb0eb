-- params:
-- The year 2011 of spMPSV20XX.
EXEC spMPSV20XX @rok = 2011
