-- params: @username
SELECT DATA FROM OBEDY WHERE NAZEV = @username
