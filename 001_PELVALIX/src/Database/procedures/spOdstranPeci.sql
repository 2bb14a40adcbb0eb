-- params: @DatumOd, @DatumDo, @Okrsek
-- Deletes the care (PECE) recorded or expected from @DatumOd through the day @DatumDo (Hromadná změna › Odstranit záznamy
-- o péči), of the clients in the user's districts (@Okrsek a prefix of the district's name; empty: all).
DELETE FROM PECE
WHERE DATUM >= @DatumOd AND DATUM < DATEADD(day, 1, @DatumDo)
  AND UKONY IN (SELECT Y.ID FROM UKONY Y INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI INNER JOIN KLIENT K ON K.ID = R.KLIENT
                LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
                WHERE ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
