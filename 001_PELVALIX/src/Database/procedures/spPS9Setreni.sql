-- params:
-- The social investigations register (TypAgendy.Setreni): every SETRENI with who made it and who took part.
SELECT S.ID AS ID,
  S.PRAJM AS [příjmení a jméno],
  S.ULICE AS ULICE,
  S.PSC AS [PSČ],
  S.MESTO AS [Město],
  S.PODANO AS [Podáno],
  S.SETRENO AS [Šetřeno],
  P1.PRAJM AS [Provedl],
  P2.PRAJM AS [Spolupracoval],
  S.CISLO AS [Ev. číslo],
  CONVERT(varchar(5), S.CASOD, 108) AS [Čas od],
  CONVERT(varchar(5), S.CASDO, 108) AS [Čas do],
  DATEDIFF(minute, S.CASOD, S.CASDO) AS [Minut],
  S.VYSLEDEK AS [Výsledek],
  P1.BARVA AS PROVEDL_BARVA,
  P2.BARVA AS SPOLU_BARVA
FROM SETRENI S
  LEFT JOIN PRACOVNIK P1 ON P1.ID = S.PRACOVNIK
  LEFT JOIN PRACOVNIK P2 ON P2.ID = S.PRACOVNIK2
ORDER BY S.PODANO DESC
