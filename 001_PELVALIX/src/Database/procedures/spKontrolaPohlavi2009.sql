-- params:
-- The year 2009 of spKontrolaPohlavi2016.
EXEC spKontrolaPohlavi2016 @rok = 2009
