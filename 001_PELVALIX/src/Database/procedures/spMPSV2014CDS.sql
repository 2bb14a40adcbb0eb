-- params:
-- The year 2014 of spMPSV20XXCDS.
EXEC spMPSV20XXCDS @rok = 2014
