-- params: @odprac, @klient, @cast_dne
-- Adds a client to a shift's plan for a part of the day (the client plan's "Přidat klienta do směny"; @cast_dne 'R', 'P',
-- 'V') as its last visit (ODPRAC_KLIENT.PORADI), unless the shift has him in that part already.
IF NOT EXISTS (SELECT OK.ID FROM ODPRAC_KLIENT OK WHERE OK.ODPRAC = @odprac AND OK.KLIENT = @klient AND OK.CAST_DNE = @cast_dne)
  INSERT INTO ODPRAC_KLIENT (ODPRAC, KLIENT, PORADI, CAST_DNE)
  SELECT @odprac, @klient, ISNULL(MAX(OK.PORADI), 0) + 1, @cast_dne FROM ODPRAC_KLIENT OK WHERE OK.ODPRAC = @odprac AND OK.CAST_DNE = @cast_dne
