-- params:
-- The year 2018 of spMPSV20XXFakVazane.
EXEC spMPSV20XXFakVazane @rok = 2018
