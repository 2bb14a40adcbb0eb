-- params:
-- The year 2014 of spMPSV20XXDS.
EXEC spMPSV20XXDS @rok = 2014
