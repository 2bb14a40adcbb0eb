-- params:
-- The year 2019 of spMPSV20XXFakVolne.
EXEC spMPSV20XXFakVolne @rok = 2019
