-- params:
-- The year 2010 of spMPSV20XXFakVolne.
EXEC spMPSV20XXFakVolne @rok = 2010
