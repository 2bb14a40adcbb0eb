-- params: @odprac, @cast_dne
-- The clients a shift (@odprac) takes in a part of the day (@cast_dne 'R' morning, 'P' noon, 'V' afternoon: ODPRAC_KLIENT),
-- with their order of visit (frmOdprac's plans).
SELECT OK.KLIENT AS KLIENT, OK.PORADI AS PORADI FROM ODPRAC_KLIENT OK WHERE OK.ODPRAC = @odprac AND OK.CAST_DNE = @cast_dne
