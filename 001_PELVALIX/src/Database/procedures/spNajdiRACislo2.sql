-- params: @Klient, @Civilista, @Datum, @Cislo
-- The document number (RA, RB in the variable-symbol templates) of a client (@Klient) or an outside diner (@Civilista, the
-- other 0) for the month of @Datum, in @Cislo: the number his row of the series (RADA) for that month holds, else the next
-- free number of the year, kept as a new row (numbers run through a calendar year).
DECLARE @Mesic datetime
SET @Mesic = DATEADD(month, DATEDIFF(month, 0, @Datum), 0)
SET @Cislo = NULL
SELECT @Cislo = CISLO FROM RADA WHERE KLIENT = ISNULL(@Klient, 0) AND ISNULL(CIVILISTA, 0) = ISNULL(@Civilista, 0) AND DATUM = @Mesic
IF @Cislo IS NULL
BEGIN
  SELECT @Cislo = ISNULL(MAX(CISLO), 0) + 1 FROM RADA WHERE YEAR(DATUM) = YEAR(@Mesic)
  INSERT INTO RADA (KLIENT, CIVILISTA, DATUM, CISLO) VALUES (ISNULL(@Klient, 0), NULLIF(ISNULL(@Civilista, 0), 0), @Mesic, @Cislo)
END
