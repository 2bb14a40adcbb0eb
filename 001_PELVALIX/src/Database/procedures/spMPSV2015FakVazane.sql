-- params:
-- The year 2015 of spMPSV20XXFakVazane.
EXEC spMPSV20XXFakVazane @rok = 2015
