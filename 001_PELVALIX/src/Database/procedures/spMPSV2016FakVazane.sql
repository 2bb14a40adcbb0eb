-- params:
-- The year 2016 of spMPSV20XXFakVazane.
EXEC spMPSV20XXFakVazane @rok = 2016
