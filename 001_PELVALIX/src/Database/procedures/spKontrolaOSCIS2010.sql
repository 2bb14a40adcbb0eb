-- params:
-- The year 2010 of spKontrolaOSCIS2016.
EXEC spKontrolaOSCIS2016 @rok = 2010
