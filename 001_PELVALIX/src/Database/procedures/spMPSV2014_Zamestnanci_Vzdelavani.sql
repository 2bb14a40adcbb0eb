-- params: @datumOd, @datumDo, @pracovnik
-- The training of the worker @pracovnik held from @datumOd through @datumDo (VZDELAVANI he took part in,
-- VZDELAVANI_PRACOVNIK; not cancelled ones, STAV 3): date, name, form in words and its MPSV code
-- (vwVzdelavaciAktivityFormy),
-- hours. The employee statistics list it and the export sums the hours per code.
SELECT V.DATUM AS DATUM, V.NAZEV AS NAZEV, F.FORMA AS FORMA, V.HODINY AS HODINY, F.KOD AS KOD
FROM VZDELAVANI V
  INNER JOIN VZDELAVANI_PRACOVNIK VP ON VP.VZDELAVANI = V.ID
  LEFT JOIN vwVzdelavaciAktivityFormy F ON F.ID = V.FORMA
WHERE VP.PRACOVNIK = @pracovnik AND V.DATUM >= @datumOd AND V.DATUM <= @datumDo AND ISNULL(V.STAV, 0) <> 3
ORDER BY V.DATUM
