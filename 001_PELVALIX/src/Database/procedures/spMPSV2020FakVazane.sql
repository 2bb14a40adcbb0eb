-- params:
-- The year 2020 of spMPSV20XXFakVazane.
EXEC spMPSV20XXFakVazane @rok = 2020
