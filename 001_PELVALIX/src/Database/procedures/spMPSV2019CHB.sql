-- params:
-- The year 2019 of spMPSV20XXCHB.
EXEC spMPSV20XXCHB @rok = 2019
