-- params:
-- The year 2015 of spKontrolaOSCIS2016.
EXEC spKontrolaOSCIS2016 @rok = 2015
