-- params:
-- The year 2017 of spMPSV20XX.
EXEC spMPSV20XX @rok = 2017
