-- params: @DatumOD, @DatumDo
-- The refuelling register (TypAgendy.Tankovani): the refuellings (TANKOVANI) from @DatumOD through the day @DatumDo with
-- the car (registration and description), its fuel, the amount, the litres and the price of one litre, the tachometer
-- reading and the distance since the car's previous refuelling, the worker who refuelled and the consumption over that
-- distance.
SELECT T.ID AS ID, T.DATUM AS Datum, A.SPZ + ' ' + A.POPIS AS Auto, P.NAZEV AS [Pohonná hmota], T.KC AS [Částka], T.LITRU AS [Litrů],
  CAST(CASE WHEN T.LITRU > 0 THEN T.KC * 1.0 / T.LITRU END AS money) AS [Cena 1 litru (Kč)],
  T.TACHOMETR - (SELECT MAX(T2.TACHOMETR) FROM TANKOVANI T2 WHERE T2.AUTO = T.AUTO AND T2.TACHOMETR < T.TACHOMETR) AS [Ujetá vzdálenost (km)],
  T.TACHOMETR AS [Tachometr (km)], PR.PRAJM AS [Pracovník],
  CAST(T.LITRU * 100.0 / (T.TACHOMETR - (SELECT MAX(T2.TACHOMETR) FROM TANKOVANI T2 WHERE T2.AUTO = T.AUTO AND T2.TACHOMETR < T.TACHOMETR)) AS money) AS [Spotřeba (l/100 km)]
FROM TANKOVANI T
  INNER JOIN auto A ON A.ID = T.AUTO
  LEFT JOIN palivo P ON P.ID = A.PALIVO
  LEFT JOIN PRACOVNIK PR ON PR.ID = T.PRACOVNIK
WHERE T.DATUM >= @DatumOD AND T.DATUM < DATEADD(day, 1, @DatumDo)
ORDER BY T.DATUM, T.ID
