-- params: @DatumOd, @DatumDo, @vseNeboPosledni, @okrsek
-- The self-sufficiency tests (TypAgendy.TestySobestacnosti) made from @DatumOd through the day @DatumDo, not deleted: all of
-- them (@vseNeboPosledni 1) or each client's latest of each type; @okrsek the district's ID (0: all). [Pořadí] numbers a client's
-- tests of a type by date; the points are the user's own (VYPLNI_BODY_UZIVATEL) or the sum of the chosen ratings, evaluated by
-- fnStNezavislostiTextADL / IADL.
SELECT T.ID AS ID,
  (SELECT COUNT(*) FROM TEST_KLIENT T2 WHERE T2.KLIENT = T.KLIENT AND T2.TYP = T.TYP AND T2.DELETED = 0
    AND (T2.DATUM < T.DATUM OR (T2.DATUM = T.DATUM AND T2.ID <= T.ID))) AS [Pořadí],
  T.DATUM AS Datum,
  T.TYP AS [Typ testu],
  K.PRAJM AS Klient,
  O.NAZEV AS Okrsek,
  K.ULICE AS Ulice,
  K.MESTO AS [Město],
  T.[TEXT] AS [Text],
  CAST(B.BODY AS int) AS [Počet bodů],
  CASE WHEN T.TYP = 'ADL' THEN dbo.fnStNezavislostiTextADL(B.BODY) ELSE dbo.fnStNezavislostiTextIADL(B.BODY) END AS [Hodnocení]
FROM TEST_KLIENT T
  INNER JOIN (SELECT T1.ID AS ID, CASE WHEN T1.VYPLNI_BODY_UZIVATEL = 1 THEN T1.BODY_UZIVATEL
      ELSE (SELECT ISNULL(SUM(C.BODY), 0) FROM TEST_HODNOCENI H INNER JOIN TEST_CINNOST C ON C.ID = H.TEST_CINNOST WHERE H.TEST_KLIENT = T1.ID) END AS BODY
    FROM TEST_KLIENT T1) B ON B.ID = T.ID
  INNER JOIN KLIENT K ON K.ID = T.KLIENT
  LEFT JOIN OKRSEK O ON O.ID = T.OKRSEK
WHERE T.DELETED = 0 AND T.DATUM >= @DatumOd AND T.DATUM < DATEADD(day, 1, @DatumDo)
  AND (ISNULL(@okrsek, 0) = 0 OR T.OKRSEK = @okrsek)
  AND (@vseNeboPosledni = 1 OR NOT EXISTS (SELECT T3.ID FROM TEST_KLIENT T3 WHERE T3.KLIENT = T.KLIENT AND T3.TYP = T.TYP AND T3.DELETED = 0
    AND (T3.DATUM > T.DATUM OR (T3.DATUM = T.DATUM AND T3.ID > T.ID))))
ORDER BY K.PRIJMENI, K.JMENO, T.TYP, T.DATUM
