-- params: @datum
-- returns: bit
-- Whether a lock of the shifts (ODPRAC_ZAMEK) covers the day @datum (frmOdpracZamek: the month is closed already).
(SELECT CAST(CASE WHEN EXISTS (SELECT Z.ID FROM ODPRAC_ZAMEK Z WHERE Z.DATUMOD <= @datum AND Z.DATUMDO >= @datum) THEN 1 ELSE 0 END AS bit))
