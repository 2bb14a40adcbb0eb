-- params: @DatumOd, @DatumDo
-- Statistics, state at the end (rptStatKEKONCI): the starting state plus the growth less the loss, i.e. the clients still in
-- care after @DatumDo: a starting contract (TYP 0) begun by @DatumDo and no ending contract (TYP 4) after it by @DatumDo.
SELECT K.PRAJM AS PRAJM, S.DZAHAJENI AS DATUMOD, S.CJEDNACI AS CJEDNACI
FROM ROZHODNUTI S
  INNER JOIN KLIENT K ON K.ID = S.KLIENT
WHERE S.TYP = 0 AND S.DZAHAJENI < DATEADD(day, 1, @DatumDo)
  AND NOT EXISTS (SELECT 1 FROM ROZHODNUTI S2 WHERE S2.KLIENT = S.KLIENT AND S2.TYP = 0 AND S2.DZAHAJENI > S.DZAHAJENI AND S2.DZAHAJENI < DATEADD(day, 1, @DatumDo))
  AND NOT EXISTS (SELECT 1 FROM ROZHODNUTI E WHERE E.KLIENT = S.KLIENT AND E.TYP = 4 AND E.DZAHAJENI >= S.DZAHAJENI AND E.DZAHAJENI < DATEADD(day, 1, @DatumDo))
ORDER BY K.PRIJMENI, K.JMENO
