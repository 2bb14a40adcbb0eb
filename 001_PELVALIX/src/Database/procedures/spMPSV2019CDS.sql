-- params:
-- The year 2019 of spMPSV20XXCDS.
EXEC spMPSV20XXCDS @rok = 2019
