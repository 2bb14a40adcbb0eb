-- params: @aktualni
-- The register of outside diners (TypAgendy.Civilisti). @aktualni: 0 current (AKTUALNI), 1 former, 2 all, as for the workers.
SELECT C.ID AS ID,
  C.PRAJM AS [Příjmení a jméno],
  C.OSCIS AS [Osobní číslo],
  C.ULICE AS [Ulice],
  C.PSC AS [PSČ],
  C.MESTO AS [Město],
  CASE WHEN C.AKTUALNI = 1 THEN 'aktuální' ELSE 'bývalý' END AS [Status],
  C.CENAOBEDAVS AS [Cena vš. den],
  C.CENAOBEDANE AS [Cena víkend],
  T.NAZEV AS [Trasa rozvozu],
  T.BARVA AS TRASA_BARVA,
  O.NAZEV AS [Typ oběda]
FROM CIVILISTA C
  LEFT JOIN TRASY T ON T.ID = C.TRASA
  LEFT JOIN CISOBEDA O ON O.ID = C.CISOBEDA
WHERE (ISNULL(@aktualni, 2) = 2 OR (@aktualni = 0 AND C.AKTUALNI = 1) OR (@aktualni = 1 AND C.AKTUALNI = 0))
ORDER BY C.PRIJMENI, C.JMENO
