-- params:
-- The year 2012 of spMPSV20XXCDS.
EXEC spMPSV20XXCDS @rok = 2012
