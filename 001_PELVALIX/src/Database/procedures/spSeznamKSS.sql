-- params: @datumOd, @datumDo, @status, @statusKlient
-- The social service cards register (TypAgendy.KSS): cards (KSS) dated from @datumOd through the day @datumDo (an empty bound
-- does not limit), with the client, his key worker, target group and district, the count of addressed needs (items), whether the
-- card is the client's latest ([Platné?]) and whether the client has a valid contract. @status 1 only former cards, 2 only the
-- latest, else all; @statusKlient 0 clients with a valid contract, 1 without, 2 all.
SELECT S.ID AS ID,
  K.PRAJM AS Klient,
  ISNULL(K.ULICE, '') + ', ' + ISNULL(K.PSC, '') + ' ' + ISNULL(K.MESTO, '') AS Adresa,
  K.OSCIS AS [Osobní číslo],
  DATEDIFF(year, K.NAROZENDNE, GETDATE()) AS [Věk],
  PK.PRAJM AS [Klíčový pracovník],
  C.NAZEV AS [Cílová skupina],
  O.NAZEV AS Okrsek,
  S.DATUM AS Datum,
  (SELECT COUNT(*) FROM KSSPOLOZKY P WHERE P.KSS = S.ID) AS [Řešených potřeb],
  CASE WHEN L.POSLEDNI = 1 THEN 'Ano' ELSE 'Ne' END AS [Platné?],
  CASE WHEN EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID) THEN 'Ano' ELSE 'Ne' END AS [Akt. klient?],
  SL.NAZEV AS [Služba],
  PK.BARVA AS PRACOVNIK_BARVA
FROM KSS S
  INNER JOIN (SELECT S1.ID AS ID, CASE WHEN NOT EXISTS (SELECT S2.ID FROM KSS S2 WHERE S2.KLIENT = S1.KLIENT
      AND (S2.DATUM > S1.DATUM OR (S2.DATUM = S1.DATUM AND S2.ID > S1.ID))) THEN 1 ELSE 0 END AS POSLEDNI FROM KSS S1) L ON L.ID = S.ID
  INNER JOIN KLIENT K ON K.ID = S.KLIENT
  LEFT JOIN PRACOVNIK PK ON PK.ID = K.klicovy
  LEFT JOIN OKPCILOVA C ON C.ID = K.OKPCILOVA
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  LEFT JOIN OKPSLUZBY SL ON SL.ID = S.OKPSLUZBA
WHERE (@datumOd IS NULL OR S.DATUM >= @datumOd)
  AND (@datumDo IS NULL OR S.DATUM < DATEADD(day, 1, @datumDo))
  AND (ISNULL(@status, 0) = 0 OR (@status = 1 AND L.POSLEDNI = 0) OR (@status = 2 AND L.POSLEDNI = 1))
  AND (ISNULL(@statusKlient, 2) = 2
    OR (@statusKlient = 0 AND EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID))
    OR (@statusKlient = 1 AND NOT EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)))
ORDER BY K.PRIJMENI, K.JMENO, S.DATUM DESC
