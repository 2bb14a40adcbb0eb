-- params:
-- The year 2011 of spMPSV20XXFakVolne.
EXEC spMPSV20XXFakVolne @rok = 2011
