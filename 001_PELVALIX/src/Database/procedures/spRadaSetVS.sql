-- params: @prefix, @maska
-- Writes the variable symbol of every row of the document series (RADA) from the template @maska as the invoices build it
-- (Faktury.NahradVSSS): yyyy, yy and mm of the row's month, RA its number and RB the number in four digits, spaces, dashes,
-- dots and slashes left out, @prefix (above 0) in front.
UPDATE RADA SET VS = LEFT(CASE WHEN ISNULL(@prefix, 0) > 0 THEN CAST(@prefix AS varchar(10)) ELSE '' END
  + REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(REPLACE(ISNULL(@maska, ''), 'yyyy', CAST(YEAR(DATUM) AS varchar(4))),
    'yy', RIGHT(CAST(YEAR(DATUM) AS varchar(4)), 2)), 'mm', RIGHT('0' + CAST(MONTH(DATUM) AS varchar(2)), 2)),
    'RB', RIGHT('000' + CAST(CISLO AS varchar(10)), 4)), 'RA', CAST(CISLO AS varchar(10))), ' ', ''), '-', ''), '.', ''), '/', ''), 20)
