-- params: @datumOd, @datumDo, @okrsek, @typ
-- The complaints register (TypAgendy.Stiznosti): STIZNOST received from @datumOd through the day @datumDo (an empty bound does
-- not limit), in the district @okrsek (its ID; 0 any) and of the type @typ (vwStiznostiTyp's ID; 0 any).
SELECT S.ID AS ID,
  S.DATUMSTIZNOSTI AS [Datum stížnosti],
  S.STEZOVATEL AS [Stěžovatel],
  PR.PRAJM AS [Přijal],
  VY.PRAJM AS [Vyřizuje],
  S.DATUMVYRIZENI AS [Datum vyřízení],
  S.ZPUSOBOBEZNAMENISTEZOVATELE AS [Obeznámen],
  O.NAZEV AS [Okrsek],
  T.NAZEV AS [Typ],
  VY.BARVA AS VYRIZUJE_BARVA,
  PR.BARVA AS PRIJAL_BARVA
FROM STIZNOST S
  LEFT JOIN PRACOVNIK PR ON PR.ID = S.STIZNOSTPRIJAL
  LEFT JOIN PRACOVNIK VY ON VY.ID = S.VYRIZUJE
  LEFT JOIN OKRSEK O ON O.ID = S.OKRSEK
  LEFT JOIN vwStiznostiTyp T ON T.ID = S.TYP
WHERE (@datumOd IS NULL OR S.DATUMSTIZNOSTI >= @datumOd)
  AND (@datumDo IS NULL OR S.DATUMSTIZNOSTI < DATEADD(day, 1, @datumDo))
  AND (ISNULL(@okrsek, 0) = 0 OR S.OKRSEK = @okrsek)
  AND (ISNULL(@typ, 0) = 0 OR S.TYP = @typ)
ORDER BY S.DATUMSTIZNOSTI DESC
