-- params:
-- The year 2019 of spMPSV20XXTP.
EXEC spMPSV20XXTP @rok = 2019
