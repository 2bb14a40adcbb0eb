-- params:
-- The year 2020 of spMPSV20XXFakVolne.
EXEC spMPSV20XXFakVolne @rok = 2020
