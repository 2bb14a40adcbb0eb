-- params: @uzivatel, @datum, @user_machine, @user_name, @verze, @startuppath, @commandline_args, @os_name, @cpu_name, @cpu_architektura, @hdd_total, @hdd_free, @mem_total, @mem_free, @screen_w, @screen_h, @IP, @FontSize
INSERT INTO LOG_LOGIN (UZIVATEL, DATUM_USER, DATUM_SERVER, USER_MACHINE, USER_NAME, VERZE, STARTUPPATH, COMMANDLINE_ARGS, OS_NAME, CPU_NAME,
  CPU_ARCHITEKTURA, HDD_TOTAL, HDD_FREE, MEM_TOTAL, MEM_FREE, SCREEN_W, SCREEN_H, VERZE_DBE, USER_IP, FONT_SIZE)
VALUES (@uzivatel, @datum, GETDATE(), ISNULL(@user_machine, ''), ISNULL(@user_name, ''), ISNULL(@verze, 0), ISNULL(@startuppath, ''),
  ISNULL(@commandline_args, ''), ISNULL(@os_name, ''), ISNULL(@cpu_name, ''), ISNULL(@cpu_architektura, ''), ISNULL(@hdd_total, 0),
  ISNULL(@hdd_free, 0), ISNULL(@mem_total, 0), ISNULL(@mem_free, 0), ISNULL(@screen_w, 0), ISNULL(@screen_h, 0),
  (SELECT MAX(Verze) FROM VersionTracking4), @IP, @FontSize)
