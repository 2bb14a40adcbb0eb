-- params:
-- The year 2015 of spMPSV20XXCHB.
EXEC spMPSV20XXCHB @rok = 2015
