-- params:
-- The year 2011 of spMPSV20XXDS.
EXEC spMPSV20XXDS @rok = 2011
