-- params:
-- The year 2015 of spMPSV20XXFakVolne.
EXEC spMPSV20XXFakVolne @rok = 2015
