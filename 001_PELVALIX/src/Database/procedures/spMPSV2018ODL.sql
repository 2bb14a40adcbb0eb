-- params:
-- The year 2018 of spMPSV20XXODL.
EXEC spMPSV20XXODL @rok = 2018
