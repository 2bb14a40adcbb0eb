-- params:
-- The year 2014 of spMPSV20XXFakVazane.
EXEC spMPSV20XXFakVazane @rok = 2014
