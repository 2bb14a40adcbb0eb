-- params:
-- The year 2010 of spMPSV20XXDS.
EXEC spMPSV20XXDS @rok = 2010
