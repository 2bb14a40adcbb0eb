-- params: @SeznamID
-- The cash receipts (rptPokladniDoklad) of the cash-book entries whose IDs the comma-separated @SeznamID lists: from whom
-- (the client, worker or outside diner with his address), the amount, dates, note, cash desk and operation in words.
SELECT CAST(ISNULL(CASE WHEN P.SLOUPEC IN (-3, 3, 6) THEN PR.PRAJM WHEN P.SLOUPEC = 10 THEN C.PRAJM WHEN P.SLOUPEC IN (-2, -1, 1, 2, 4, 5) THEN K.PRAJM END, '')
    + ISNULL(', ' + NULLIF(CASE WHEN P.SLOUPEC IN (-3, 3, 6) THEN PR.ULICE WHEN P.SLOUPEC = 10 THEN C.ULICE WHEN P.SLOUPEC IN (-2, -1, 1, 2, 4, 5) THEN K.ULICE END, ''), '')
    + ISNULL(', ' + NULLIF(CASE WHEN P.SLOUPEC IN (-3, 3, 6) THEN PR.MESTO WHEN P.SLOUPEC = 10 THEN C.MESTO WHEN P.SLOUPEC IN (-2, -1, 1, 2, 4, 5) THEN K.MESTO END, ''), '') AS nvarchar(130)) AS ODKOHO,
  P.CASTKA AS CASTKA, P.DATUM AS DATUM, P.OBDOBI AS OBDOBI, P.POZNAMKA AS POZNAMKA, DP.NAZEV AS NazevPokladny,
  CAST(CASE P.SLOUPEC WHEN -1 THEN 'Předpis-obědy' WHEN -2 THEN 'Předpis-úkony' WHEN -3 THEN 'Předpis-pracovník' WHEN 1 THEN 'Klient-obědy'
    WHEN 2 THEN 'Klient-úkony' WHEN 3 THEN 'Pracovník-obědy' WHEN 4 THEN 'Klient-obědy-vratka' WHEN 5 THEN 'Klient-úkony-vratka'
    WHEN 6 THEN 'Pracovník-vratka' WHEN 7 THEN 'Odvod-banka apod.' WHEN 8 THEN 'Jiný příjem' WHEN 9 THEN 'Jiný výdej'
    WHEN 10 THEN 'Cizí strávník-obědy' ELSE '' END AS varchar(19)) AS Operace
FROM POKLADNA P
  LEFT JOIN DRUHpokladny DP ON DP.ID = P.DRUHPOKLADNY
  LEFT JOIN KLIENT K ON K.ID = P.STRAVNIK
  LEFT JOIN PRACOVNIK PR ON PR.ID = P.STRAVNIK
  LEFT JOIN CIVILISTA C ON C.ID = P.STRAVNIK
WHERE ',' + ISNULL(@SeznamID, '') + ',' LIKE '%,' + CAST(P.ID AS varchar(12)) + ',%'
ORDER BY P.DATUM, P.ID
