-- params: @Status, @Okrsek, @Klicovy, @Pecovatelka, @Trasavs, @DPS, @Ulice, @PSC, @Mesto, @Lekar, @Klic, @Ukon, @PouzeUkon, @Donator, @SKUPINA1, @SKUPINA2
-- The client list of Klienti2 (frmTabulka3): the clients the client register (spPs9Klienti) lists with the same filter, by name.
SELECT K.ID AS ID,
  K.PRAJM AS Klient,
  K.ANONYM AS ANONYM,
  K.PSEUDO AS PSEUDO
FROM KLIENT K
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  LEFT JOIN PRACOVNIK PK ON PK.ID = K.klicovy
  LEFT JOIN PRACOVNIK PP ON PP.ID = K.PECOVATELKA
  LEFT JOIN TRASY TV ON TV.ID = K.TRASAVS
  LEFT JOIN TRASY TN ON TN.ID = K.TRASANE
  LEFT JOIN OKPCILOVA C ON C.ID = K.OKPCILOVA
  LEFT JOIN DONATOR D ON D.ID = K.DONATOR
  LEFT JOIN KLIC KL ON KL.ID = K.KLIC
  LEFT JOIN POHYBLIVOST PO ON PO.ID = K.POHYBLIVOST
  LEFT JOIN PRACOVISTE DP ON DP.ID = K.DPS
WHERE (ISNULL(@Status, 2) = 2
    OR (@Status = 0 AND EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID))
    OR (@Status = 1 AND NOT EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)))
  AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
  AND (ISNULL(@Klicovy, '') = '' OR ISNULL(PK.PRIJMENI, '') + ' ' + ISNULL(PK.JMENO, '') = @Klicovy)
  AND (ISNULL(@Pecovatelka, '') = '' OR ISNULL(PP.PRIJMENI, '') + ' ' + ISNULL(PP.JMENO, '') = @Pecovatelka)
  AND (ISNULL(@Trasavs, '') = '' OR TV.NAZEV = @Trasavs)
  AND (ISNULL(@DPS, '') = '' OR DP.NAZEV = @DPS)
  AND (ISNULL(@Ulice, '') = '' OR K.ULICE = @Ulice)
  AND (ISNULL(@PSC, '') = '' OR K.PSC = @PSC)
  AND (ISNULL(@Mesto, '') = '' OR K.MESTO = @Mesto)
  AND (ISNULL(@Lekar, '') = '' OR K.LEKAR = @Lekar)
  AND (ISNULL(@Klic, '') = '' OR KL.NAZEV = @Klic)
  AND (ISNULL(@Ukon, '') = '' OR EXISTS (SELECT Y.ID FROM UKONY Y INNER JOIN UKON U ON U.ID = Y.UKON WHERE Y.ROZHODNUTI = K.ROZHODNUTI AND U.NAZEV = @Ukon))
  AND (ISNULL(@PouzeUkon, '') = '' OR (EXISTS (SELECT Y.ID FROM UKONY Y INNER JOIN UKON U ON U.ID = Y.UKON WHERE Y.ROZHODNUTI = K.ROZHODNUTI AND U.NAZEV = @PouzeUkon)
    AND NOT EXISTS (SELECT Y.ID FROM UKONY Y INNER JOIN UKON U ON U.ID = Y.UKON WHERE Y.ROZHODNUTI = K.ROZHODNUTI AND U.NAZEV <> @PouzeUkon)))
  AND (ISNULL(@Donator, '') = '' OR D.NAZEV = @Donator)
  AND (ISNULL(@SKUPINA1, '') = '' OR K.SKUPINA1 = @SKUPINA1)
  AND (ISNULL(@SKUPINA2, '') = '' OR K.SKUPINA2 = @SKUPINA2)
ORDER BY K.PRIJMENI, K.JMENO
