-- params:
-- The year 2011 of spKontrolaPohlavi2016.
EXEC spKontrolaPohlavi2016 @rok = 2011
