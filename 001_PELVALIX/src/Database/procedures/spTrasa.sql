-- params: @TrasaID
-- The route list of the route organiser (rptTrasy, weekday tab): the clients whose weekday route (KLIENT.TRASAVS) is
-- @TrasaID, in their order on it (PORADIVS): name, address, D for a couple (DVOJAK) and for a diabetic meal (DIA), K with a
-- loaned key, 'ano' when the meal is left behind the door (ZADVERMI), floor, the organiser's note (POZNAMKA2) and the
-- weekday meal type.
SELECT K.PRAJM AS PRAJM, K.ULICE AS ULICEX, K.MESTO AS MESTOX, K.PSC AS PSCX,
  CASE WHEN K.DVOJICE = 1 THEN 'D' ELSE '' END AS DVOJAK, CASE WHEN K.DIAOBED = 1 THEN 'D' ELSE '' END AS DIA,
  CASE WHEN K.KLIC IS NULL THEN '' ELSE 'K' END AS [KEY], K.PORADIVS AS PORADI, CASE WHEN K.ZADVERMI = 1 THEN 'ano' ELSE '' END AS ZADVERMI,
  K.PATRO AS PATRO, K.POZNAMKA2 AS POZNAMKA, C.NAZEV AS TYPOBEDA
FROM KLIENT K
  LEFT JOIN CISOBEDA C ON C.ID = K.cisobeda
WHERE K.TRASAVS = @TrasaID
ORDER BY K.PORADIVS, K.PRIJMENI, K.JMENO
