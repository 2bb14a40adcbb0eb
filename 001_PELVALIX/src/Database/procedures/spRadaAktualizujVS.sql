-- params: @Klient, @Civilista, @Datum, @VS
-- Keeps the variable symbol @VS built for a client's (@Klient) or outside diner's (@Civilista) invoice or receipt of the
-- month of @Datum on his row of the document series (RADA), so that an imported payment (clsABOParser) finds him by it.
UPDATE RADA SET VS = @VS
WHERE KLIENT = ISNULL(@Klient, 0) AND ISNULL(CIVILISTA, 0) = ISNULL(@Civilista, 0) AND DATUM = DATEADD(month, DATEDIFF(month, 0, @Datum), 0)
