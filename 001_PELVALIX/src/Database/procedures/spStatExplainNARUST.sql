-- params: @DatumOd, @DatumDo
-- Statistics, growth (rptStatNARUST): the clients whose care began in the period, by the start date of the starting contract
-- (TYP 0, Zahájit službu) from @DatumOd through @DatumDo.
SELECT K.PRAJM AS PRAJM, S.DZAHAJENI AS DATUMOD, S.CJEDNACI AS CJEDNACI
FROM ROZHODNUTI S
  INNER JOIN KLIENT K ON K.ID = S.KLIENT
WHERE S.TYP = 0 AND S.DZAHAJENI >= @DatumOd AND S.DZAHAJENI < DATEADD(day, 1, @DatumDo)
ORDER BY K.PRIJMENI, K.JMENO
