-- params: @potreba, @posun
-- Moves a need one place up (@posun -1) or down (1) among the needs of its theme: it swaps order (PORADI) with its neighbour.
DECLARE @Tema int
DECLARE @Poradi int
DECLARE @Soused int
SELECT @Tema = TEMA, @Poradi = PORADI FROM KSSPOTREBA WHERE ID = @potreba
SET @Soused = (SELECT TOP 1 P.ID FROM KSSPOTREBA P WHERE P.TEMA = @Tema AND ((@posun < 0 AND P.PORADI < @Poradi) OR (@posun > 0 AND P.PORADI > @Poradi))
  ORDER BY CASE WHEN @posun < 0 THEN -P.PORADI ELSE P.PORADI END)
IF @Soused IS NOT NULL
BEGIN
  UPDATE KSSPOTREBA SET PORADI = (SELECT P.PORADI FROM KSSPOTREBA P WHERE P.ID = @Soused) WHERE ID = @potreba
  UPDATE KSSPOTREBA SET PORADI = @Poradi WHERE ID = @Soused
END
