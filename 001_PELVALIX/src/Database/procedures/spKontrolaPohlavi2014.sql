-- params:
-- The year 2014 of spKontrolaPohlavi2016.
EXEC spKontrolaPohlavi2016 @rok = 2014
