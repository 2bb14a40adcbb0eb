-- params: @DatumOd, @DatumDo
-- Statistics, total (rptStatCELKSTAV_DONATOR): the clients in care at some time in the period, the starting state plus the growth
-- (spStatExplainPOCSTAV, spStatExplainNARUST), each with his starting contract; NAZEV is the client's municipal office (DONATOR).
SELECT K.PRAJM AS PRAJM, S.DZAHAJENI AS DATUMOD, S.CJEDNACI AS CJEDNACI, ISNULL(N.NAZEV, '?? nezadaná obec') AS NAZEV
FROM ROZHODNUTI S
  INNER JOIN KLIENT K ON K.ID = S.KLIENT
  LEFT JOIN DONATOR N ON N.ID = K.DONATOR
WHERE S.TYP = 0 AND ((S.DZAHAJENI >= @DatumOd AND S.DZAHAJENI < DATEADD(day, 1, @DatumDo))
  OR (S.DZAHAJENI < @DatumOd
    AND NOT EXISTS (SELECT 1 FROM ROZHODNUTI S2 WHERE S2.KLIENT = S.KLIENT AND S2.TYP = 0 AND S2.DZAHAJENI > S.DZAHAJENI AND S2.DZAHAJENI < @DatumOd)
    AND NOT EXISTS (SELECT 1 FROM ROZHODNUTI E WHERE E.KLIENT = S.KLIENT AND E.TYP = 4 AND E.DZAHAJENI >= S.DZAHAJENI AND E.DZAHAJENI < @DatumOd)))
ORDER BY ISNULL(N.NAZEV, '?? nezadaná obec'), K.PRIJMENI, K.JMENO
