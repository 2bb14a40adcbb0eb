-- params: @DatumOd, @DatumDo, @Status, @Okrsek, @StatusIPP, @DatumOdRevize, @DatumDoRevize
-- The individual care plans register (TypAgendy.IPP): the plans (revize) drawn up from @DatumOd through the day @DatumDo.
-- A client's latest plan is the valid one. @Status: the client's contract as in spPs9Klienti; @Okrsek a prefix of the district;
-- @StatusIPP 0 all plans, 1 only superseded ones, 2 only valid ones; @DatumOdRevize/@DatumDoRevize (when given) bound the
-- date of the next review.
SELECT R.ID AS ID,
  (SELECT COUNT(*) FROM revize R2 WHERE R2.KLIENT = R.KLIENT AND (R2.DATUM < R.DATUM OR (R2.DATUM = R.DATUM AND R2.ID <= R.ID))) AS [Pořadí],
  R.DATUM AS [Datum sestavení],
  K.ID AS KLIENT_ID,
  K.PRAJM AS [Klient],
  O.NAZEV AS [Okrsek],
  R.revize AS [Datum příští revize],
  P.PRAJM AS [Klíčový pracovník],
  CASE WHEN NOT EXISTS (SELECT R2.ID FROM revize R2 WHERE R2.KLIENT = R.KLIENT AND (R2.DATUM > R.DATUM OR (R2.DATUM = R.DATUM AND R2.ID > R.ID)))
    THEN 'Ano' ELSE 'Ne' END AS [Platný?],
  CASE WHEN EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID) THEN 'Ano' ELSE 'Ne' END AS [Akt. klient?],
  P.BARVA AS PRACOVNIK_BARVA,
  R.ZAMEK AS ZAMEK
FROM revize R
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  LEFT JOIN PRACOVNIK P ON P.ID = R.klicovy
WHERE (@DatumOd IS NULL OR R.DATUM >= @DatumOd)
  AND (@DatumDo IS NULL OR R.DATUM < DATEADD(day, 1, @DatumDo))
  AND (ISNULL(@Status, 2) = 2
    OR (@Status = 0 AND EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID))
    OR (@Status = 1 AND NOT EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)))
  AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
  AND (ISNULL(@StatusIPP, 0) NOT IN (1, 2)
    OR (@StatusIPP = 2 AND NOT EXISTS (SELECT R2.ID FROM revize R2 WHERE R2.KLIENT = R.KLIENT AND (R2.DATUM > R.DATUM OR (R2.DATUM = R.DATUM AND R2.ID > R.ID))))
    OR (@StatusIPP = 1 AND EXISTS (SELECT R2.ID FROM revize R2 WHERE R2.KLIENT = R.KLIENT AND (R2.DATUM > R.DATUM OR (R2.DATUM = R.DATUM AND R2.ID > R.ID)))))
  AND (@DatumOdRevize IS NULL OR R.revize >= @DatumOdRevize)
  AND (@DatumDoRevize IS NULL OR R.revize < DATEADD(day, 1, @DatumDoRevize))
ORDER BY K.PRIJMENI, K.JMENO, R.DATUM DESC
