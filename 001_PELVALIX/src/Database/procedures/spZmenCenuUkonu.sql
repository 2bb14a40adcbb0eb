-- params: @UkonID, @StaraCena, @NovaCena, @DoSeznamu, @DoRozhodnuti, @DoBudoucich, @DoPece, @DoPeceOd, @DoPeceDo, @Okrsek
-- Bulk change of the price of the service @UkonID from @StaraCena to @NovaCena (frmHZCeny), where the options ask:
-- @DoSeznamu its list price (UKON.BEZNACENA); @DoRozhodnuti the price on the valid contracts (ROZHODNUTI.PLATNE) and
-- @DoBudoucich on those being prepared (starting after today), where it is @StaraCena (UKONY.CENA); @DoPece the price of
-- the care recorded from @DoPeceOd through the day @DoPeceDo at @StaraCena (PECE.CENAUKONU). Contracts and care only of
-- the clients in the user's districts (@Okrsek a prefix of the district's name; empty: all).
IF @DoSeznamu = 1
  UPDATE UKON SET BEZNACENA = @NovaCena WHERE ID = @UkonID
UPDATE UKONY SET CENA = @NovaCena
WHERE UKON = @UkonID AND CENA = @StaraCena
  AND ROZHODNUTI IN (SELECT R.ID FROM ROZHODNUTI R INNER JOIN KLIENT K ON K.ID = R.KLIENT LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
                     WHERE ((@DoRozhodnuti = 1 AND R.PLATNE = 1) OR (@DoBudoucich = 1 AND R.DZAHAJENI > GETDATE()))
                       AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%'))
IF @DoPece = 1
  UPDATE PECE SET CENAUKONU = @NovaCena
  WHERE CENAUKONU = @StaraCena AND DATUM >= @DoPeceOd AND DATUM < DATEADD(day, 1, @DoPeceDo)
    AND UKONY IN (SELECT Y.ID FROM UKONY Y INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI INNER JOIN KLIENT K ON K.ID = R.KLIENT
                  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
                  WHERE Y.UKON = @UkonID AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%'))
