-- params: @DatumOd, @DatumDo
-- Care analysis as an Excel pivot table (PivotUniv, "Tabulka Excel"): the care (PECE, POCET <> 0) from @DatumOd through the day
-- @DatumDo, one row per service, price, client, carer, weekday or weekend (Saturday, Sunday, holiday in SVATKY) and month,
-- with the count (Počet), POCET × CENAUKONU (Celková cena), the visits (Návštěv, care records) and the client's particulars.
SELECT U.JEDNOTKA AS [Jednotka úkonu],
  U.NAZEV AS [Název úkonu],
  PE.CENAUKONU AS [Cena úkonu],
  CAST(SUM(PE.POCET) AS money) AS [Počet],
  CAST(SUM(PE.POCET * PE.CENAUKONU) AS money) AS [Celková cena],
  COUNT(*) AS [Návštěv],
  CASE WHEN U.FAKULTATIVNI = 1 THEN 'Fakultativní' ELSE 'Základní' END AS [Základní/Fakultativní],
  CASE U.FORMA WHEN 1 THEN 'Terénní' WHEN 2 THEN 'Ambulantní' WHEN 3 THEN 'Pobytová' END AS [Forma],
  O.NAZEV AS [Okrsek],
  K.PRAJM AS [Klient],
  K.MESTO AS [Bydliště klienta],
  ISNULL(K.ULICE, '') + ', ' + ISNULL(K.MESTO, '') AS [Adresa klienta],
  K.NAROZENDNE AS [Datum narození klienta],
  K.SKUPINA1 AS [Skupina 1 klienta],
  K.SKUPINA2 AS [Skupina 2 klienta],
  C.NAZEV AS [Cíl. skupina],
  PP.PRAJM AS [Pečovatelka],
  D.NAZEV AS [Obecní úřad],
  CASE WHEN DATEPART(weekday, PE.DATUM) IN (1, 7) OR EXISTS (SELECT SV.ID FROM SVATKY SV WHERE SV.DATUM = PE.DATUM) THEN 'víkend' ELSE 'všední den' END AS [Všední/Víkend],
  CAST(MONTH(PE.DATUM) AS varchar(2)) + '/' + CAST(YEAR(PE.DATUM) AS varchar(4)) AS [Období],
  T.NAZEV AS [Trasa (všední den)]
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  LEFT JOIN OKPCILOVA C ON C.ID = K.OKPCILOVA
  LEFT JOIN PRACOVNIK PP ON PP.ID = PE.PECOVATELKA
  LEFT JOIN DONATOR D ON D.ID = K.DONATOR
  LEFT JOIN TRASY T ON T.ID = K.TRASAVS
WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND PE.POCET <> 0
GROUP BY U.JEDNOTKA, U.NAZEV, PE.CENAUKONU, U.FAKULTATIVNI, U.FORMA, O.NAZEV, K.ID, K.PRAJM, K.MESTO, K.ULICE, K.NAROZENDNE, K.SKUPINA1,
  K.SKUPINA2, C.NAZEV, PP.PRAJM, D.NAZEV,
  CASE WHEN DATEPART(weekday, PE.DATUM) IN (1, 7) OR EXISTS (SELECT SV.ID FROM SVATKY SV WHERE SV.DATUM = PE.DATUM) THEN 'víkend' ELSE 'všední den' END,
  YEAR(PE.DATUM), MONTH(PE.DATUM), T.NAZEV
ORDER BY K.PRAJM, U.NAZEV
