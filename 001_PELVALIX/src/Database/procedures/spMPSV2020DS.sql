-- params:
-- The year 2020 of spMPSV20XXDS.
EXEC spMPSV20XXDS @rok = 2020
