-- params:
-- The year 2013 of spMPSV20XXCDS.
EXEC spMPSV20XXCDS @rok = 2013
