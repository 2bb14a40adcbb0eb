-- params:
-- The year 2010 of spKontrolaPohlavi2016.
EXEC spKontrolaPohlavi2016 @rok = 2010
