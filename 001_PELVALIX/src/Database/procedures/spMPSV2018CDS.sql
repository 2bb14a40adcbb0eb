-- params:
-- The year 2018 of spMPSV20XXCDS.
EXEC spMPSV20XXCDS @rok = 2018
