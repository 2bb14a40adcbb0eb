-- params:
-- The year 2013 of spMPSV20XXOA.
EXEC spMPSV20XXOA @rok = 2013
