-- params:
-- The year 2017 of spMPSV20XXOA.
EXEC spMPSV20XXOA @rok = 2017
