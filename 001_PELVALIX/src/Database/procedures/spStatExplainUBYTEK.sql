-- params: @DatumOd, @DatumDo
-- Statistics, loss (rptStatUBYTEK): the clients whose care ended in the period, by the date on the ending contract (TYP 4,
-- Ukončit; its DZAHAJENI is the last day of care) from @DatumOd through @DatumDo; CJEDNACI is the reason (Důvod, UKONCENI).
SELECT K.PRAJM AS PRAJM, E.DZAHAJENI AS DATUMDO, U.NAZEV AS CJEDNACI
FROM ROZHODNUTI E
  INNER JOIN KLIENT K ON K.ID = E.KLIENT
  LEFT JOIN UKONCENI U ON U.ID = E.UKONCENI
WHERE E.TYP = 4 AND E.DZAHAJENI >= @DatumOd AND E.DZAHAJENI < DATEADD(day, 1, @DatumDo)
ORDER BY K.PRIJMENI, K.JMENO
