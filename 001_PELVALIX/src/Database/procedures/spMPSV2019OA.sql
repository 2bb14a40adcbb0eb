-- params:
-- The year 2019 of spMPSV20XXOA.
EXEC spMPSV20XXOA @rok = 2019
