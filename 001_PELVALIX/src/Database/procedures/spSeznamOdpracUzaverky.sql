-- params:
-- The locks of the shifts (ODPRAC_ZAMEK, TypAgendy.SmenyZamek): every locked period, newest first, named by the month and year
-- it begins in.
SELECT Z.ID AS ID,
  CASE MONTH(Z.DATUMOD) WHEN 1 THEN 'leden' WHEN 2 THEN 'únor' WHEN 3 THEN 'březen' WHEN 4 THEN 'duben' WHEN 5 THEN 'květen'
    WHEN 6 THEN 'červen' WHEN 7 THEN 'červenec' WHEN 8 THEN 'srpen' WHEN 9 THEN 'září' WHEN 10 THEN 'říjen' WHEN 11 THEN 'listopad'
    ELSE 'prosinec' END + ' ' + CAST(YEAR(Z.DATUMOD) AS varchar(4)) AS [Měsíc],
  Z.DATUMOD AS [Datum od],
  Z.DATUMDO AS [Datum do]
FROM ODPRAC_ZAMEK Z
ORDER BY Z.DATUMOD DESC
