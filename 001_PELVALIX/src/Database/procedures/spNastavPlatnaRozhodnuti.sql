-- params: @DatumDo
-- Marks the contracts valid on @DatumDo (the last day of the month being billed): PLATNE 1 on the contract whose interval
-- (vwInterval, which has no ends of care) holds that day, 0 on every other. Each client's ROZHODNUTI names his valid one.
UPDATE ROZHODNUTI SET PLATNE = CASE WHEN EXISTS (SELECT I.id FROM vwInterval I WHERE I.id = ROZHODNUTI.ID
  AND I.dzahajeni <= @DatumDo AND I.dukonceni >= @DatumDo) THEN 1 ELSE 0 END
UPDATE KLIENT SET ROZHODNUTI = (SELECT MAX(R.ID) FROM ROZHODNUTI R WHERE R.KLIENT = KLIENT.ID AND R.PLATNE = 1)
