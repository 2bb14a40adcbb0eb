-- params: @TrasaID
-- The route list of the route organiser (rptTrasy, weekend tab): the clients whose weekend route (KLIENT.TRASANE) is
-- @TrasaID, in their order on it (PORADINE): name, address, D for a couple (DVOJAK) and for a diabetic meal (DIA), K with a
-- loaned key, 'ano' when the meal is left behind the door (ZADVERMI), floor, the organiser's note (POZNAMKA2) and the
-- weekend meal type.
SELECT K.PRAJM AS PRAJM, K.ULICE AS ULICEX, K.MESTO AS MESTOX, K.PSC AS PSCX,
  CASE WHEN K.DVOJICE = 1 THEN 'D' ELSE '' END AS DVOJAK, CASE WHEN K.DIAOBED = 1 THEN 'D' ELSE '' END AS DIA,
  CASE WHEN K.KLIC IS NULL THEN '' ELSE 'K' END AS [KEY], K.PORADINE AS PORADI, CASE WHEN K.ZADVERMI = 1 THEN 'ano' ELSE '' END AS ZADVERMI,
  K.PATRO AS PATRO, K.POZNAMKA2 AS POZNAMKA, C.NAZEV AS TYPOBEDA
FROM KLIENT K
  LEFT JOIN CISOBEDA C ON C.ID = ISNULL(K.cisobedane, K.cisobeda)
WHERE K.TRASANE = @TrasaID
ORDER BY K.PORADINE, K.PRIJMENI, K.JMENO
