-- params: @DatumOd, @DatumDo
-- Chart "Aktivní klienti v období podle cílové skupiny": the clients with care (PECE, POCET > 0) from @DatumOd through the day
-- @DatumDo, counted by their target group (OKPCILOVA); SKUPINA, CELKEM.
SELECT ISNULL(C.NAZEV, 'nezadaná') AS SKUPINA, COUNT(*) AS CELKEM
FROM KLIENT K
  LEFT JOIN OKPCILOVA C ON C.ID = K.OKPCILOVA
WHERE K.ID IN (SELECT R.KLIENT FROM ROZHODNUTI R
    INNER JOIN UKONY Y ON Y.ROZHODNUTI = R.ID
    INNER JOIN PECE PE ON PE.UKONY = Y.ID
  WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND PE.POCET > 0)
GROUP BY C.NAZEV
ORDER BY COUNT(*) DESC
