-- params: @Aktualni
-- The services register (TypAgendy.Ukony): every UKON, or with @Aktualni = 1 only the current ones; [Kolikrát použit] counts
-- the contracts' services (UKONY) that use it.
SELECT U.ID AS ID,
  U.NAZEV AS [Název],
  U.BEZNACENA AS [Běžná cena],
  U.JEDNOTKA AS [Jednotka],
  U.JEDNOTKA_NA_STVRZENCE AS [Jedn. stvrzenka],
  U.CAS AS [Odhad času],
  U.VYCHOZIPOCET AS [Výchozí počet],
  U.FAKULTATIVNI AS [Fakultativní?],
  U.OBEDOVY AS [Obědový?],
  S.NAZEV AS [Skupina],
  V.NAZEV AS [Kategorie],
  CASE U.FORMA WHEN 1 THEN 'Terénní' WHEN 2 THEN 'Ambulantní' WHEN 3 THEN 'Pobytová' END AS [Forma],
  CASE WHEN U.aktualni = 1 THEN 'aktuální' ELSE 'ne' END AS [Aktuální],
  (SELECT COUNT(*) FROM UKONY Y WHERE Y.UKON = U.ID) AS [Kolikrát použit],
  U.SKUPINA1 AS S1,
  U.SKUPINA2 AS S2,
  U.BARVA AS [Barva]
FROM UKON U
  LEFT JOIN skupinaukonu S ON S.ID = U.SKUPINAUKONU
  LEFT JOIN VYHLASKOVA_KATEGORIE V ON V.ID = U.VYHLASKOVA_KATEGORIE
WHERE ISNULL(@Aktualni, 0) = 0 OR U.aktualni = 1
ORDER BY U.NAZEV
