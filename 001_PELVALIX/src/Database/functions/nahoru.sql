-- params: @cislo, @zpusob
-- returns: int
-- Rounds @cislo to whole crowns: @zpusob 0 down, 1 to the nearest, 2 up (clsKonfigurace.ZpusobZaokrouhlovaniEnum).
CASE @zpusob WHEN 0 THEN FLOOR(@cislo) WHEN 1 THEN ROUND(@cislo, 0) ELSE CEILING(@cislo) END
