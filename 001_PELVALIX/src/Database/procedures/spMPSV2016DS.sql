-- params:
-- The year 2016 of spMPSV20XXDS.
EXEC spMPSV20XXDS @rok = 2016
