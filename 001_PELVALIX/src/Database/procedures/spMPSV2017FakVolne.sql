-- params:
-- The year 2017 of spMPSV20XXFakVolne.
EXEC spMPSV20XXFakVolne @rok = 2017
