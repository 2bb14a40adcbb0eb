-- params:
-- The year 2015 of spMPSV20XXOA.
EXEC spMPSV20XXOA @rok = 2015
