-- params:
-- The year 2014 of spMPSV20XXFakVolne.
EXEC spMPSV20XXFakVolne @rok = 2014
