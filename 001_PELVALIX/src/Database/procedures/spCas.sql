-- params: @DatumOd, @DatumDo
-- Time spent ("Strávený čas", rptStravenyCas, rptStravenyCasNalezato): per carer (PECE.PECOVATELKA) the hours of the care from
-- @DatumOd through the day @DatumDo, POCET × the contract service's time (UKONY.CAS, minutes) / 60, in total and split into
-- basic and optional (UKON.FAKULTATIVNI) services; care without a time is left out, as in "Zobrazit podklady".
SELECT PP.PRAJM AS PRACOVNIK,
  CAST(SUM(PE.POCET * Y.CAS) / 60.0 AS money) AS CELKEM,
  CAST(SUM(CASE WHEN U.FAKULTATIVNI = 0 THEN PE.POCET * Y.CAS ELSE 0 END) / 60.0 AS money) AS ZAKLADNI,
  CAST(SUM(CASE WHEN U.FAKULTATIVNI = 1 THEN PE.POCET * Y.CAS ELSE 0 END) / 60.0 AS money) AS FAKULTATIVNI
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN PRACOVNIK PP ON PP.ID = PE.PECOVATELKA
WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND PE.POCET > 0 AND Y.CAS IS NOT NULL
GROUP BY PP.ID, PP.PRAJM, PP.PRIJMENI, PP.JMENO
ORDER BY PP.PRIJMENI, PP.JMENO
