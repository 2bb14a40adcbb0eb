-- params:
-- Two result sets: the client list of the combos (KlientiCache), then its checksum (as dbo.fnCheckSumKlienti).
SELECT K.ID AS ID,
  ISNULL(K.PRIJMENI, '') + ' ' + ISNULL(K.JMENO, '') AS Klient,
  ISNULL(K.ULICE, '') + ', ' + ISNULL(K.MESTO, '') AS Adresa,
  CASE WHEN EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID) THEN 'Aktuální' ELSE 'Ukončený' END AS Status,
  K.OSCIS AS [Os. číslo],
  O.NAZEV AS Okrsek,
  CASE WHEN PP.ID IS NULL THEN NULL ELSE ISNULL(PP.PRIJMENI, '') + ' ' + ISNULL(PP.JMENO, '') END AS [Pečovatelka]
FROM KLIENT K
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  LEFT JOIN PRACOVNIK PP ON PP.ID = K.PECOVATELKA
ORDER BY K.PRIJMENI, K.JMENO
SELECT CAST(COUNT(*) + ISNULL(SUM(ID), 0) + ISNULL(SUM(LEN(ISNULL(PRIJMENI, '') + ISNULL(JMENO, '') + ISNULL(ULICE, '') + ISNULL(MESTO, ''))), 0)
  + (SELECT COUNT(*) + ISNULL(SUM(ID), 0) FROM vwIntervalAktivni) AS int) AS CHECK_SUM
FROM KLIENT
