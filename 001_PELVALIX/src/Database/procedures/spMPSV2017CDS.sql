-- params:
-- The year 2017 of spMPSV20XXCDS.
EXEC spMPSV20XXCDS @rok = 2017
