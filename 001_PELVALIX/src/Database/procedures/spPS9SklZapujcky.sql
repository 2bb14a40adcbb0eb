-- params: @DatumOD, @DatumDo
-- The loans register (TypAgendy.Zapujcky): the loans (documents Z… of POHYB) dated from @DatumOD through the day @DatumDo,
-- one row each, read as frmPrevodka reads them: the client of the positive lines, the date, the number, the value of the
-- things lent (count × price) and their rent (count × rent) and the number of lines on the client's side, the description
-- of the negative lines, and the number and year from the document's number.
SELECT MIN(PO.ID) AS ID, K.PRAJM AS Klient, MIN(PO.DATUM) AS Datum, PO.DOKLAD AS Doklad,
  CAST(SUM(PO.POCET * ISNULL(PO.CENA, 0)) AS money) AS [Hodnota věcí], CAST(SUM(PO.POCET * ISNULL(PO.PUJCOVNE, 0)) AS money) AS [Půjčovné],
  COUNT(*) AS [Počet položek],
  (SELECT MAX(PN.LEGENDA) FROM POHYB PN WHERE PN.DOKLAD = PO.DOKLAD AND PN.POCET < 0) AS Popis,
  MAX(PO.cislo) AS [Číslo], MAX(PO.rok) AS Rok
FROM POHYB PO
  LEFT JOIN KLIENT K ON K.ID = PO.KLIENT
WHERE PO.DOKLAD LIKE 'Z%' AND PO.POCET > 0 AND PO.DATUM >= @DatumOD AND PO.DATUM < DATEADD(day, 1, @DatumDo)
GROUP BY PO.DOKLAD, K.PRAJM
ORDER BY MAX(PO.rok), MAX(PO.cislo)
