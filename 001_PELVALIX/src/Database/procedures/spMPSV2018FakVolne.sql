-- params:
-- The year 2018 of spMPSV20XXFakVolne.
EXEC spMPSV20XXFakVolne @rok = 2018
