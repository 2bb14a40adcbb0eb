-- params: @username, @data
UPDATE OBEDY SET DATA = @data WHERE NAZEV = @username
