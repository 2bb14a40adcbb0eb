-- params:
-- The year 2014 of spKontrolaOSCIS2016.
EXEC spKontrolaOSCIS2016 @rok = 2014
