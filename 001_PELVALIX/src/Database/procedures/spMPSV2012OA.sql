-- params:
-- The year 2012 of spMPSV20XXOA.
EXEC spMPSV20XXOA @rok = 2012
