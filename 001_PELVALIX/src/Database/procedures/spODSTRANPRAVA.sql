-- params: @NAZEV
-- Removes the application user @NAZEV (OBEDY) whose login was dropped.
DELETE FROM OBEDY WHERE NAZEV = @NAZEV
