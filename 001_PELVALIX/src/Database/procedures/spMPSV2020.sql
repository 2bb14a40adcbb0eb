-- params:
-- The year 2020 of spMPSV20XX.
EXEC spMPSV20XX @rok = 2020
