-- params:
-- The year 2011 of spMPSV20XXCDS.
EXEC spMPSV20XXCDS @rok = 2011
