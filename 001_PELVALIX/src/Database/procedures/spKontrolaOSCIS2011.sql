-- params:
-- The year 2011 of spKontrolaOSCIS2016.
EXEC spKontrolaOSCIS2016 @rok = 2011
