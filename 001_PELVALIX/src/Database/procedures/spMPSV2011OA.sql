-- params:
-- The year 2011 of spMPSV20XXOA.
EXEC spMPSV20XXOA @rok = 2011
