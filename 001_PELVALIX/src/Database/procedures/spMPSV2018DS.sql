-- params:
-- The year 2018 of spMPSV20XXDS.
EXEC spMPSV20XXDS @rok = 2018
