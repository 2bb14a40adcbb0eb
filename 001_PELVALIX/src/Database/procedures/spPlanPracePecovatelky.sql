-- params: @Pracovnik, @DatumOd, @DatumDo
-- A carer's work plan (rptPlanProPecovatelky): per worker (ID, prajm; @Pracovnik one worker, 0 or NULL all), the clients
-- planned in his shifts (ODPRAC_KLIENT) beginning from @DatumOd through the end of the day @DatumDo, as lines in order of
-- the shift and the client's order: the date, the part of the day (CAST_DNE 'R', 'P', 'V'), the client and his address.
SELECT P.ID AS ID, P.PRAJM AS prajm,
  CAST(CONVERT(varchar(10), O.DATUMOD, 104) + ' ' + CASE OK.CAST_DNE WHEN 'R' THEN 'ráno' WHEN 'P' THEN 'poledne' ELSE 'večer' END
    + ': ' + K.PRAJM + ', ' + ISNULL(K.ULICE, '') + ' ' + ISNULL(K.MESTO, '') AS nvarchar(194)) AS nazev
FROM ODPRAC_KLIENT OK
  INNER JOIN ODPRAC O ON O.ID = OK.ODPRAC
  INNER JOIN PRACOVNIK P ON P.ID = O.PRACOVNIK
  INNER JOIN KLIENT K ON K.ID = OK.KLIENT
WHERE (ISNULL(@Pracovnik, 0) = 0 OR O.PRACOVNIK = @Pracovnik)
  AND O.DATUMOD >= DATEADD(day, DATEDIFF(day, 0, @DatumOd), 0) AND O.DATUMOD < DATEADD(day, DATEDIFF(day, 0, @DatumDo) + 1, 0)
ORDER BY P.PRIJMENI, P.JMENO, P.ID, O.DATUMOD, CASE OK.CAST_DNE WHEN 'R' THEN 1 WHEN 'P' THEN 2 ELSE 3 END, OK.PORADI
