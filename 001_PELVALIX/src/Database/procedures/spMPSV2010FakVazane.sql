-- params:
-- The year 2010 of spMPSV20XXFakVazane.
EXEC spMPSV20XXFakVazane @rok = 2010
