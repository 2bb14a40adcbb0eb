-- params: @DPS, @DatumOd, @DatumDo
-- The book of residents of the sheltered housing (TypAgendy.KnihaDPS): KNIHADPS entries of the house named @DPS (empty: all)
-- whose stay (NASTUP to KONEC) overlaps @DatumOd through @DatumDo (an empty bound does not limit). [Má PS?] says whether the
-- resident is a client with a valid contract.
SELECT B.ID AS ID,
  B.PRAJM AS [Příjmení a jméno],
  B.CBYTU AS [Číslo bytu],
  B.RC AS [Rodné Číslo],
  B.NAROZENDNE AS [Datum narození],
  B.NASTUP AS [Bydlí od],
  B.KONEC AS [Bydlí do],
  B.ZAVISLOST AS [Stupeň závislosti],
  CASE WHEN EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = B.KLIENT) THEN 'Ano' ELSE 'Ne' END AS [Má PS?],
  D.NAZEV AS DPS
FROM KNIHADPS B
  LEFT JOIN PRACOVISTE D ON D.ID = B.DPS
WHERE (ISNULL(@DPS, '') = '' OR D.NAZEV = @DPS)
  AND (@DatumDo IS NULL OR B.NASTUP IS NULL OR B.NASTUP < DATEADD(day, 1, @DatumDo))
  AND (@DatumOd IS NULL OR B.KONEC IS NULL OR B.KONEC >= @DatumOd)
ORDER BY D.NAZEV, B.CBYTU, B.PRIJMENI, B.JMENO
