-- params:
-- The year 2020 of spMPSV20XXTP.
EXEC spMPSV20XXTP @rok = 2020
