-- Reset hesla pro admina: účet programu "Pecovatelska sluzba" dostane výchozí heslo "ps",
-- program si při příštím přihlášení vyžádá nové.
EXEC sp_password NULL, N'ps', N'Pecovatelska sluzba'
