-- params: @detail, @posun
-- Moves a detailed need one place up (@posun -1) or down (1) among the details of its need: it swaps order with its neighbour.
DECLARE @Potreba int
DECLARE @Poradi int
DECLARE @Soused int
SELECT @Potreba = POTREBA, @Poradi = PORADI FROM KSSPOTREBADETAIL WHERE ID = @detail
SET @Soused = (SELECT TOP 1 D.ID FROM KSSPOTREBADETAIL D WHERE D.POTREBA = @Potreba AND ((@posun < 0 AND D.PORADI < @Poradi) OR (@posun > 0 AND D.PORADI > @Poradi))
  ORDER BY CASE WHEN @posun < 0 THEN -D.PORADI ELSE D.PORADI END)
IF @Soused IS NOT NULL
BEGIN
  UPDATE KSSPOTREBADETAIL SET PORADI = (SELECT D.PORADI FROM KSSPOTREBADETAIL D WHERE D.ID = @Soused) WHERE ID = @detail
  UPDATE KSSPOTREBADETAIL SET PORADI = @Poradi WHERE ID = @Soused
END
