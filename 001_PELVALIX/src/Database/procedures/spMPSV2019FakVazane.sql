-- params:
-- The year 2019 of spMPSV20XXFakVazane.
EXEC spMPSV20XXFakVazane @rok = 2019
