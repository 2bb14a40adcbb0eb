-- params:
-- The year 2013 of spMPSV20XXFakVazane.
EXEC spMPSV20XXFakVazane @rok = 2013
