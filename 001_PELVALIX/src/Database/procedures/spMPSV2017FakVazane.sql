-- params:
-- The year 2017 of spMPSV20XXFakVazane.
EXEC spMPSV20XXFakVazane @rok = 2017
