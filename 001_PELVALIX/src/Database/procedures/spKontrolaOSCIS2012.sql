-- params:
-- The year 2012 of spKontrolaOSCIS2016.
EXEC spKontrolaOSCIS2016 @rok = 2012
