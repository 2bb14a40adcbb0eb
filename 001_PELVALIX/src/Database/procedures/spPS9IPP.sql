-- params: @Okrsek
-- The dashboard's list of individual care plan reviews: the clients with a valid contract in the districts starting with @Okrsek
-- whose latest plan (revize) is due for review within 30 days or is overdue (datum its review date, dnu the days left), and those
-- with no plan yet (datum and dnu empty).
SELECT K.ID AS ID,
  K.PRAJM AS prajm,
  R.revize AS datum,
  DATEDIFF(day, GETDATE(), R.revize) AS dnu
FROM KLIENT K
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  LEFT JOIN revize R ON R.ID = (SELECT TOP 1 R2.ID FROM revize R2 WHERE R2.KLIENT = K.ID ORDER BY R2.DATUM DESC, R2.ID DESC)
WHERE EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)
  AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
  AND (R.ID IS NULL OR R.revize IS NULL OR R.revize < DATEADD(day, 31, GETDATE()))
ORDER BY CASE WHEN R.revize IS NULL THEN 1 ELSE 0 END, R.revize, K.PRIJMENI, K.JMENO
