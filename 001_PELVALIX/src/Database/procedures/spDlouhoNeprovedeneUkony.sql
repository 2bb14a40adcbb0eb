-- params: @DatumOd, @DatumDo, @Okrsek
-- The dashboard's clients not using the service: clients with a valid contract in the districts starting with @Okrsek, whose
-- contract began before @DatumOd, and who have no care recorded (PECE) from @DatumOd through the day @DatumDo.
SELECT K.ID AS ID,
  K.PRAJM AS prajm,
  O.NAZEV AS nazevokrsku,
  (SELECT MIN(A.DZAHAJENI) FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID) AS datumsmlouvy
FROM KLIENT K
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
WHERE EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID AND A.DZAHAJENI < @DatumOd)
  AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
  AND NOT EXISTS (SELECT PE.ID FROM PECE PE INNER JOIN UKONY Y ON Y.ID = PE.UKONY INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
    WHERE R.KLIENT = K.ID AND PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo))
ORDER BY K.PRIJMENI, K.JMENO
