-- params:
-- The year 2015 of spKontrolaPohlavi2016.
EXEC spKontrolaPohlavi2016 @rok = 2015
