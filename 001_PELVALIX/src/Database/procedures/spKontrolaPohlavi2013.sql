-- params:
-- The year 2013 of spKontrolaPohlavi2016.
EXEC spKontrolaPohlavi2016 @rok = 2013
