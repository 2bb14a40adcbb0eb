-- params:
-- The year 2019 of spMPSV20XXODL.
EXEC spMPSV20XXODL @rok = 2019
