-- params: @KLIENTID
-- The printed contacts of a client (rptKontakty, "Kontakty klientů"): the client himself ('Klient'), then his contacts
-- ('Kontakt') with their relation, phones, whether to inform them of his health and whether the contact is the default one.
SELECT K.PRAJM AS prajm,
  K.ULICE AS ulice,
  K.PSC AS psc,
  K.MESTO AS mesto,
  K.TELEFON AS telefon,
  'Klient' AS typ,
  CAST(NULL AS nvarchar(20)) AS vztah,
  CAST(NULL AS varchar(29)) AS INFORMOVAT,
  CAST(0 AS bit) AS JEVYCHOZI,
  CAST(NULL AS varchar(17)) AS JEVYCHOZI_TEXT
FROM KLIENT K
WHERE K.ID = @KLIENTID
UNION ALL
SELECT ISNULL(KO.PRIJMENI, '') + ' ' + ISNULL(KO.JMENO, ''),
  KO.ULICE,
  KO.PSC,
  KO.MESTO,
  ISNULL(KO.TELEFON, '') + CASE WHEN ISNULL(KO.MOBIL, '') = '' THEN '' ELSE ', ' + KO.MOBIL END
    + CASE WHEN ISNULL(KO.TEL2, '') = '' THEN '' ELSE ', ' + KO.TEL2 END,
  'Kontakt',
  P.NAZEV,
  CASE WHEN KO.INFORMOVAT = 1 THEN 'Informovat o zdravotním stavu' END,
  KO.JEVYCHOZI,
  CASE WHEN KO.JEVYCHOZI = 1 THEN 'výchozí kontakt' END
FROM KONTAKT KO
  LEFT JOIN PRIBUZNY P ON P.ID = KO.VZTAH
WHERE KO.KLIENT = @KLIENTID
