-- params: @odprac, @oznacene, @cast_dne
-- Stores a shift's plan for a part of the day (frmOdprac; @cast_dne 'R', 'P', 'V'): the clients of the comma-separated
-- @oznacene, in its order (ODPRAC_KLIENT.PORADI 1, 2, …), replace those the shift had in that part.
DECLARE @zbytek varchar(8000), @carka int, @poradi int
DELETE FROM ODPRAC_KLIENT WHERE ODPRAC = @odprac AND CAST_DNE = @cast_dne
SET @zbytek = ISNULL(@oznacene, '')
SET @poradi = 0
WHILE LEN(@zbytek) > 0
BEGIN
  SET @carka = CHARINDEX(',', @zbytek)
  IF @carka = 0 SET @carka = LEN(@zbytek) + 1
  SET @poradi = @poradi + 1
  INSERT INTO ODPRAC_KLIENT (ODPRAC, KLIENT, PORADI, CAST_DNE) VALUES (@odprac, CAST(LEFT(@zbytek, @carka - 1) AS int), @poradi, @cast_dne)
  SET @zbytek = SUBSTRING(@zbytek, @carka + 1, 8000)
END
