-- params:
-- The year 2010 of spMPSV20XXCDS.
EXEC spMPSV20XXCDS @rok = 2010
