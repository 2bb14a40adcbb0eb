-- params:
-- The year 2013 of spKontrolaOSCIS2016.
EXEC spKontrolaOSCIS2016 @rok = 2013
