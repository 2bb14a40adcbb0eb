-- params:
-- The year 2016 of spMPSV20XXFakVolne.
EXEC spMPSV20XXFakVolne @rok = 2016
