-- params:
-- The functions register (TypAgendy.Funkce): every FUNKCE with the count of workers whose career records (KARIERA) name it and
-- of those who are current workers (AKTUALNI).
SELECT F.ID AS ID,
  F.NAZEV AS [Název],
  F.PECOVATELKA AS [Pečovatelka],
  (SELECT COUNT(DISTINCT KA.PRACOVNIK) FROM KARIERA KA WHERE KA.FUNKCE = F.ID) AS [Pracovníků],
  (SELECT COUNT(DISTINCT KA.PRACOVNIK) FROM KARIERA KA INNER JOIN PRACOVNIK P ON P.ID = KA.PRACOVNIK WHERE KA.FUNKCE = F.ID AND P.AKTUALNI = 1) AS [Aktuální pracovníci]
FROM FUNKCE F
ORDER BY F.NAZEV
