-- params:
-- The year 2018 of spMPSV20XX.
EXEC spMPSV20XX @rok = 2018
