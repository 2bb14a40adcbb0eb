-- params:
-- The year 2016 of spMPSV20XXOA.
EXEC spMPSV20XXOA @rok = 2016
