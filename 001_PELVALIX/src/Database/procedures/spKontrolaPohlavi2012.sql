-- params:
-- The year 2012 of spKontrolaPohlavi2016.
EXEC spKontrolaPohlavi2016 @rok = 2012
