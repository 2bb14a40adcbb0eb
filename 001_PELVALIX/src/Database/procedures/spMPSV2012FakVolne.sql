-- params:
-- The year 2012 of spMPSV20XXFakVolne.
EXEC spMPSV20XXFakVolne @rok = 2012
