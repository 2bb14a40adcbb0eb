-- params: @Status, @Okrsek, @Klicovy, @Pecovatelka, @Trasavs, @DPS, @Ulice, @PSC, @Mesto, @Lekar, @Klic, @Ukon, @PouzeUkon, @Donator, @SKUPINA1, @SKUPINA2
-- The contacts register (TypAgendy.Kontakty): the contacts of the clients that the client register's filter (KlientFiltr) selects,
-- with the same filter rules as spPs9Klienti.
SELECT K.PRAJM AS [Klient],
  K.ID AS KLIENT_ID,
  KO.ID AS ID,
  KO.PRIJMENI AS [Příjmení],
  KO.JMENO AS [Jméno],
  KO.TELEFON AS [Telefon],
  KO.TEL2 AS [Telefon 2],
  KO.MOBIL AS [Mobil],
  KO.EMAIL AS [Email],
  KO.ULICE AS [Ulice],
  KO.MESTO AS [Město],
  T.NAZEV AS [Typ kontaktu],
  P.NAZEV AS [Název vztahu],
  CASE WHEN KO.JEVYCHOZI = 1 THEN 'Ano' ELSE 'Ne' END AS [Je výchozí?],
  KO.ANONYM AS ANONYM,
  KO.PSEUDO AS PSEUDO,
  CASE WHEN KO.INFORMOVAT = 1 THEN 'Ano' ELSE 'Ne' END AS Informace,
  KO.INFORMOVAT AS INFORMOVAT,
  KO.HESLO AS Heslo
FROM KONTAKT KO
  INNER JOIN KLIENT K ON K.ID = KO.KLIENT
  LEFT JOIN TYPKONTAKTU T ON T.ID = KO.TYPKONTAKTU
  LEFT JOIN PRIBUZNY P ON P.ID = KO.VZTAH
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  LEFT JOIN PRACOVNIK PK ON PK.ID = K.klicovy
  LEFT JOIN PRACOVNIK PP ON PP.ID = K.PECOVATELKA
  LEFT JOIN TRASY TV ON TV.ID = K.TRASAVS
  LEFT JOIN DONATOR D ON D.ID = K.DONATOR
  LEFT JOIN KLIC KL ON KL.ID = K.KLIC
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
ORDER BY K.PRIJMENI, K.JMENO, KO.PRIJMENI, KO.JMENO
