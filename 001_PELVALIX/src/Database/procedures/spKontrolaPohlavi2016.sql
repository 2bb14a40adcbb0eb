-- params: @rok
-- The gender check before the MPSV statistics of the year @rok (rptKontrolaPohlavi, grouped by PODEZRELY): every client of
-- that year's statistics (KLIENT.EXPORT_MPSV, care in @rok) with his gender; 'Podezřelé pohlaví' where it disagrees with
-- the birth number (RODNE, a woman's month is raised by 50) or with the gender of his first name (JMENA).
SELECT K.PRAJM AS PRAJM, O.NAZEV AS OKRSEK,
  CASE WHEN K.MUZ = 1 THEN 'muž' ELSE 'žena' END AS POHLAVI,
  CASE WHEN (LEN(K.RODNE) >= 6 AND CASE WHEN CAST(SUBSTRING(K.RODNE, 3, 2) AS int) > 50 THEN 0 ELSE 1 END <> CASE WHEN K.MUZ = 1 THEN 1 ELSE 0 END)
      OR EXISTS (SELECT J.JMENO FROM JMENA J WHERE J.JMENO = K.JMENO AND J.MUZ <> CASE WHEN K.MUZ = 1 THEN 1 ELSE 0 END)
    THEN 'Podezřelé pohlaví' ELSE 'Pohlaví v pořádku' END AS PODEZRELY
FROM KLIENT K
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
WHERE K.ID IN (SELECT R.KLIENT FROM ROZHODNUTI R INNER JOIN UKONY Y ON Y.ROZHODNUTI = R.ID INNER JOIN PECE PE ON PE.UKONY = Y.ID
               WHERE YEAR(PE.DATUM) = @rok AND PE.POCET > 0)
  AND K.EXPORT_MPSV = 1
ORDER BY PODEZRELY, K.PRIJMENI, K.JMENO
