-- params:
-- The year 2017 of spMPSV20XXDS.
EXEC spMPSV20XXDS @rok = 2017
