-- params:
-- The year 2016 of spMPSV20XXCHB.
EXEC spMPSV20XXCHB @rok = 2016
