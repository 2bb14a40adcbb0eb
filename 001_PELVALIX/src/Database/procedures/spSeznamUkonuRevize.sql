-- params: @RevizeID
-- The services of a care plan (frmIPP2's grid; ID is the plan's service, UKONYR).
SELECT Y.ID AS ID,
  U.NAZEV AS NAZEV
FROM UKONYR Y
  INNER JOIN UKON U ON U.ID = Y.UKON
WHERE Y.REVIZE = @RevizeID
ORDER BY U.NAZEV
