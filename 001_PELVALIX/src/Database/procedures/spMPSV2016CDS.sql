-- params:
-- The year 2016 of spMPSV20XXCDS.
EXEC spMPSV20XXCDS @rok = 2016
