-- params:
-- The year 2017 of spMPSV20XXCHB.
EXEC spMPSV20XXCHB @rok = 2017
