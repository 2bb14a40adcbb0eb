-- params:
-- The year 2020 of spMPSV20XXOA.
EXEC spMPSV20XXOA @rok = 2020
