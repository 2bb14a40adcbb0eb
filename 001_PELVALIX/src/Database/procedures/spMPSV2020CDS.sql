-- params:
-- The year 2020 of spMPSV20XXCDS.
EXEC spMPSV20XXCDS @rok = 2020
