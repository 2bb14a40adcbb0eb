-- params:
-- The year 2009 of spKontrolaOSCIS2016.
EXEC spKontrolaOSCIS2016 @rok = 2009
