-- params:
-- The year 2010 of spMPSV20XXOA.
EXEC spMPSV20XXOA @rok = 2010
