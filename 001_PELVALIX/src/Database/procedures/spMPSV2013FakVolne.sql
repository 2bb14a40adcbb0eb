-- params:
-- The year 2013 of spMPSV20XXFakVolne.
EXEC spMPSV20XXFakVolne @rok = 2013
