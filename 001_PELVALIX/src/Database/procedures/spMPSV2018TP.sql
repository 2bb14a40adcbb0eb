-- params:
-- The year 2018 of spMPSV20XXTP.
EXEC spMPSV20XXTP @rok = 2018
