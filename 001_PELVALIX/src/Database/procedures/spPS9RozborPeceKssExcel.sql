-- params: @datumOd, @datumDo
-- Care analysis by the social service card as an Excel pivot table (PivotUniv, "Tabulka s KSS"): spPS9RozborPeceExcel's care
-- rows with the need each one meets: the item (KSSPOLOZKY) for the same service on the client's card (KSS) valid that day (his
-- latest one dated by then), under its area, topic, need and detail (Oblast, Téma, Potřeba, Detail; empty where no card item
-- names the service).
SELECT U.JEDNOTKA AS [Jednotka úkonu],
  U.NAZEV AS [Název úkonu],
  PE.CENAUKONU AS [Cena úkonu],
  CAST(SUM(PE.POCET) AS money) AS [Počet],
  CAST(SUM(PE.POCET * PE.CENAUKONU) AS money) AS [Celková cena],
  CASE WHEN U.FAKULTATIVNI = 1 THEN 'Fakultativní' ELSE 'Základní' END AS [Základní/Fakultativní],
  CASE U.FORMA WHEN 1 THEN 'Terénní' WHEN 2 THEN 'Ambulantní' WHEN 3 THEN 'Pobytová' END AS [Forma],
  O.NAZEV AS [Okrsek],
  K.PRAJM AS [Klient],
  K.NAROZENDNE AS [Datum narození],
  K.RODNE AS [RČ],
  K.ULICE AS [Ulice],
  K.MESTO AS [Město],
  K.OSCIS AS [Osobní číslo],
  CASE WHEN K.MUZ = 1 THEN 'muž' ELSE 'žena' END AS [Pohlaví],
  PP.PRAJM AS [Pečovatelka],
  KL.PRAJM AS [Klíč. pečovatelka],
  D.NAZEV AS [Obecní úřad],
  CASE WHEN DATEPART(weekday, PE.DATUM) IN (1, 7) OR EXISTS (SELECT SV.ID FROM SVATKY SV WHERE SV.DATUM = PE.DATUM) THEN 'víkend' ELSE 'všední den' END AS [Všední/Víkend],
  CAST(MONTH(PE.DATUM) AS varchar(2)) + '/' + CAST(YEAR(PE.DATUM) AS varchar(4)) AS [Období],
  S.NAZEV AS [ZENTETRO Služba],
  KO.NAZEV AS [Oblast],
  KT.NAZEV AS [Téma],
  KP.NAZEV AS [Potřeba],
  KD.NAZEV AS [Detail]
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  LEFT JOIN PRACOVNIK PP ON PP.ID = PE.PECOVATELKA
  LEFT JOIN PRACOVNIK KL ON KL.ID = K.klicovy
  LEFT JOIN DONATOR D ON D.ID = K.DONATOR
  LEFT JOIN KSS KS ON KS.ID = (SELECT TOP 1 KS2.ID FROM KSS KS2 WHERE KS2.KLIENT = K.ID AND KS2.DATUM < DATEADD(day, 1, PE.DATUM) ORDER BY KS2.DATUM DESC, KS2.ID DESC)
  LEFT JOIN OKPSLUZBY S ON S.ID = KS.OKPSLUZBA
  LEFT JOIN KSSPOLOZKY KI ON KI.KSS = KS.ID AND KI.UKON = U.ID
  LEFT JOIN KSSPOTREBADETAIL KD ON KD.ID = KI.KSSPOTREBADETAIL
  LEFT JOIN KSSPOTREBA KP ON KP.ID = KD.POTREBA
  LEFT JOIN KSSTEMA KT ON KT.ID = KP.TEMA
  LEFT JOIN KSSOBLAST KO ON KO.ID = KT.OBLAST
WHERE PE.DATUM >= @datumOd AND PE.DATUM < DATEADD(day, 1, @datumDo) AND PE.POCET <> 0
GROUP BY U.JEDNOTKA, U.NAZEV, PE.CENAUKONU, U.FAKULTATIVNI, U.FORMA, O.NAZEV, K.ID, K.PRAJM, K.NAROZENDNE, K.RODNE, K.ULICE, K.MESTO,
  K.OSCIS, K.MUZ, PP.PRAJM, KL.PRAJM, D.NAZEV,
  CASE WHEN DATEPART(weekday, PE.DATUM) IN (1, 7) OR EXISTS (SELECT SV.ID FROM SVATKY SV WHERE SV.DATUM = PE.DATUM) THEN 'víkend' ELSE 'všední den' END,
  YEAR(PE.DATUM), MONTH(PE.DATUM), S.NAZEV, KO.NAZEV, KT.NAZEV, KP.NAZEV, KD.NAZEV
ORDER BY K.PRAJM, U.NAZEV
