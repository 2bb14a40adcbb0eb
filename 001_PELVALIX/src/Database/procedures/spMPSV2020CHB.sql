-- params:
-- The year 2020 of spMPSV20XXCHB.
EXEC spMPSV20XXCHB @rok = 2020
