-- params:
-- The year 2013 of spMPSV20XXDS.
EXEC spMPSV20XXDS @rok = 2013
