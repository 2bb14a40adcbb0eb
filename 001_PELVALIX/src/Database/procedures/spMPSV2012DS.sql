-- params:
-- The year 2012 of spMPSV20XXDS.
EXEC spMPSV20XXDS @rok = 2012
