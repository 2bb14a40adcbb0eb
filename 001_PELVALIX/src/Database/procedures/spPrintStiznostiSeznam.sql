-- params: @datumOd, @datumDo, @okrsek
-- The printed list of complaints (rptStiznosti): those received from @datumOd through the day @datumDo (an empty bound does not
-- limit) in the district @okrsek (its ID; 0 any), with who took and who handles them and their type.
SELECT S.ID AS ID,
  S.DATUMSTIZNOSTI AS DATUMSTIZNOSTI,
  S.STEZOVATEL AS STEZOVATEL,
  PR.PRAJM AS PRIJAL,
  VY.PRAJM AS VYRIZUJE,
  S.DATUMVYRIZENI AS DATUMVYRIZENI,
  S.ZPUSOBOBEZNAMENISTEZOVATELE AS ZPUSOBOBEZNAMENISTEZOVATELE,
  T.NAZEV AS TYP
FROM STIZNOST S
  LEFT JOIN PRACOVNIK PR ON PR.ID = S.STIZNOSTPRIJAL
  LEFT JOIN PRACOVNIK VY ON VY.ID = S.VYRIZUJE
  LEFT JOIN vwStiznostiTyp T ON T.ID = S.TYP
WHERE (@datumOd IS NULL OR S.DATUMSTIZNOSTI >= @datumOd)
  AND (@datumDo IS NULL OR S.DATUMSTIZNOSTI < DATEADD(day, 1, @datumDo))
  AND (ISNULL(@okrsek, 0) = 0 OR S.OKRSEK = @okrsek)
ORDER BY S.DATUMSTIZNOSTI
