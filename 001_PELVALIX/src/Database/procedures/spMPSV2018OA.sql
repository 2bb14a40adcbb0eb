-- params:
-- The year 2018 of spMPSV20XXOA.
EXEC spMPSV20XXOA @rok = 2018
