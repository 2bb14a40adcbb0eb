-- params:
-- The year 2014 of spMPSV20XXOA.
EXEC spMPSV20XXOA @rok = 2014
