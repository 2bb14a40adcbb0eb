-- params:
-- The year 2019 of spMPSV20XX.
EXEC spMPSV20XX @rok = 2019
