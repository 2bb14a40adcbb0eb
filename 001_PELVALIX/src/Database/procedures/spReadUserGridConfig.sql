-- params: @username, @Agenda
SELECT DATA, FILTR FROM UZIVATEL_GRIDY WHERE USERNAME = @username AND AGENDA = @Agenda
