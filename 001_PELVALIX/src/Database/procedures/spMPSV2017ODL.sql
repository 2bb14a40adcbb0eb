-- params:
-- The year 2017 of spMPSV20XXODL.
EXEC spMPSV20XXODL @rok = 2017
