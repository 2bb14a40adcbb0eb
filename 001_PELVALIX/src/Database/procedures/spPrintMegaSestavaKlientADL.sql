-- params: @id
-- The full report's ADL self-sufficiency tests of the client (not deleted), newest first: note, points (the user's own or the sum
-- of the chosen ratings) and their evaluation.
SELECT T.DATUM AS DATUM,
  T.[TEXT] AS [TEXT],
  CAST(B.BODY AS int) AS CELK_BODY,
  dbo.fnStNezavislostiTextADL(B.BODY) AS HODNOCENI
FROM TEST_KLIENT T
  INNER JOIN (SELECT T1.ID AS ID, CASE WHEN T1.VYPLNI_BODY_UZIVATEL = 1 THEN T1.BODY_UZIVATEL
      ELSE (SELECT ISNULL(SUM(C.BODY), 0) FROM TEST_HODNOCENI H INNER JOIN TEST_CINNOST C ON C.ID = H.TEST_CINNOST WHERE H.TEST_KLIENT = T1.ID) END AS BODY
    FROM TEST_KLIENT T1) B ON B.ID = T.ID
WHERE T.KLIENT = @id AND T.TYP = 'ADL' AND T.DELETED = 0
ORDER BY T.DATUM DESC
