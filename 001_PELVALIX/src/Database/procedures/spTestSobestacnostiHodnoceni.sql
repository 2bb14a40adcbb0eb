-- params: @testKlient
-- The ratings of a self-sufficiency test: per activity (PORADI) the chosen rating (TEST_CINNOST row), the rating's record
-- (TEST_HODNOCENI) and its note.
SELECT C.ID AS CINNOST_ID,
  H.ID AS HODNOCENI_ID,
  C.PORADI AS PORADI,
  H.[TEXT] AS [TEXT],
  C.TYP AS TYP
FROM TEST_HODNOCENI H
  INNER JOIN TEST_CINNOST C ON C.ID = H.TEST_CINNOST
WHERE H.TEST_KLIENT = @testKlient
ORDER BY C.TYP, C.PORADI
