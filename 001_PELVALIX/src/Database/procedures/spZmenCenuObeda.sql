-- params: @UkonID, @StaraCena, @NovaCena, @DoSeznamu, @DoRozhodnuti, @DoBudoucich, @DoPece, @DoPeceOd, @DoPeceDo, @DoKaret, @Okrsek
-- Bulk change of the meal price (stravné) of the meal service @UkonID from @StaraCena to @NovaCena (frmHZCeny), where the
-- options ask: @DoSeznamu its list price (UKON.CENAOBEDA); @DoRozhodnuti the meal price on the valid contracts
-- (ROZHODNUTI.PLATNE) and @DoBudoucich on those being prepared (starting after today), where it is @StaraCena
-- (UKONY.CENAOBEDA); @DoPece the meal price of the care recorded from @DoPeceOd through the day @DoPeceDo at @StaraCena
-- (PECE.CENAOBEDA); @DoKaret the meal prices on the client cards (KLIENT.CENAOBEDAVS, CENAOBEDANE) at @StaraCena.
-- Contracts, care and cards only of the clients in the user's districts (@Okrsek a prefix of the district's name; empty: all).
IF @DoSeznamu = 1
  UPDATE UKON SET CENAOBEDA = @NovaCena WHERE ID = @UkonID
UPDATE UKONY SET CENAOBEDA = @NovaCena
WHERE UKON = @UkonID AND CENAOBEDA = @StaraCena
  AND ROZHODNUTI IN (SELECT R.ID FROM ROZHODNUTI R INNER JOIN KLIENT K ON K.ID = R.KLIENT LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
                     WHERE ((@DoRozhodnuti = 1 AND R.PLATNE = 1) OR (@DoBudoucich = 1 AND R.DZAHAJENI > GETDATE()))
                       AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%'))
IF @DoPece = 1
  UPDATE PECE SET CENAOBEDA = @NovaCena
  WHERE CENAOBEDA = @StaraCena AND DATUM >= @DoPeceOd AND DATUM < DATEADD(day, 1, @DoPeceDo)
    AND UKONY IN (SELECT Y.ID FROM UKONY Y INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI INNER JOIN KLIENT K ON K.ID = R.KLIENT
                  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
                  WHERE Y.UKON = @UkonID AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%'))
IF @DoKaret = 1
BEGIN
  UPDATE KLIENT SET CENAOBEDAVS = @NovaCena
  WHERE CENAOBEDAVS = @StaraCena AND (ISNULL(@Okrsek, '') = '' OR OKRSEK IN (SELECT ID FROM OKRSEK WHERE NAZEV LIKE @Okrsek + '%'))
  UPDATE KLIENT SET CENAOBEDANE = @NovaCena
  WHERE CENAOBEDANE = @StaraCena AND (ISNULL(@Okrsek, '') = '' OR OKRSEK IN (SELECT ID FROM OKRSEK WHERE NAZEV LIKE @Okrsek + '%'))
END
