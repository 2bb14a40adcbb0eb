-- params:
-- The year 2018 of spMPSV20XXCHB.
EXEC spMPSV20XXCHB @rok = 2018
