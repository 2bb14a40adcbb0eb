-- params: @RevizeID
-- The services of a printed care plan (rptIppSub): each service of the plan (UKONYR) with its worker, frequency, description,
-- way of support, aids and risks.
SELECT U.NAZEV AS NAZEV,
  P.PRAJM AS PRAJM,
  Y.CETNOST AS CETNOST,
  Y.POPIS AS POPIS,
  Y.ZPUSOBPODPORY AS ZPUSOBPODPORY,
  Y.POMUCKY_UPRAVA_PROSTREDI AS POMUCKY_UPRAVA_PROSTREDI,
  Y.RIZIKA AS RIZIKA
FROM UKONYR Y
  INNER JOIN UKON U ON U.ID = Y.UKON
  LEFT JOIN PRACOVNIK P ON P.ID = Y.PRACOVNIK
WHERE Y.REVIZE = @RevizeID
ORDER BY U.NAZEV
