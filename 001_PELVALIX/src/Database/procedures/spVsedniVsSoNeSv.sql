-- params: @Datumod, @DatumDo
-- "Všední dny vs. So+Ne+svátky" (rptVsedniVsSoNeSv): the care (PECE, POCET <> 0) from @Datumod through the day @DatumDo on
-- weekdays and on Saturdays, Sundays and holidays (SVATKY) (KDY), per service and price: POCET the count, CELKEM
-- POCET × CENAUKONU, NAVSTEV the visits (care records).
SELECT CASE WHEN DATEPART(weekday, PE.DATUM) IN (1, 7) OR EXISTS (SELECT SV.ID FROM SVATKY SV WHERE SV.DATUM = PE.DATUM) THEN 'So+Ne+svátky' ELSE 'Všední dny' END AS KDY,
  U.NAZEV AS NAZEV, CAST(SUM(PE.POCET) AS money) AS POCET, PE.CENAUKONU AS CENAUKONU,
  CAST(SUM(PE.POCET * PE.CENAUKONU) AS money) AS CELKEM, COUNT(*) AS NAVSTEV
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
WHERE PE.DATUM >= @Datumod AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND PE.POCET <> 0
GROUP BY CASE WHEN DATEPART(weekday, PE.DATUM) IN (1, 7) OR EXISTS (SELECT SV.ID FROM SVATKY SV WHERE SV.DATUM = PE.DATUM) THEN 'So+Ne+svátky' ELSE 'Všední dny' END,
  U.ID, U.NAZEV, PE.CENAUKONU
ORDER BY 1 DESC, U.NAZEV
