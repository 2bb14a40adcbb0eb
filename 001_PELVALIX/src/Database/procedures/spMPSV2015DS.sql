-- params:
-- The year 2015 of spMPSV20XXDS.
EXEC spMPSV20XXDS @rok = 2015
