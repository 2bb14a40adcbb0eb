-- params:
-- The year 2015 of spMPSV20XXCDS.
EXEC spMPSV20XXCDS @rok = 2015
