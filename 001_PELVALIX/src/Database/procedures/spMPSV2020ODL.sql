-- params:
-- The year 2020 of spMPSV20XXODL.
EXEC spMPSV20XXODL @rok = 2020
