-- params:
-- The year 2012 of spMPSV20XXFakVazane.
EXEC spMPSV20XXFakVazane @rok = 2012
