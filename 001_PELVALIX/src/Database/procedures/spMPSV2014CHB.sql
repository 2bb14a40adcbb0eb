-- params:
-- The year 2014 of spMPSV20XXCHB.
EXEC spMPSV20XXCHB @rok = 2014
