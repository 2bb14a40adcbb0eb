-- params:
-- The year 2019 of spMPSV20XXDS.
EXEC spMPSV20XXDS @rok = 2019
