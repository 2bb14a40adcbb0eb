-- params:
-- The year 2011 of spMPSV20XXFakVazane.
EXEC spMPSV20XXFakVazane @rok = 2011
