-- params: @datum
-- The clients without an individual care plan (rptIPPNeexistujici, "Ke dni" @datum): each client with a contract in force
-- on @datum (vwInterval) and no plan (revize) drawn up by that day: district, name, OSCIS, address and the contract's start
-- and end (empty when open-ended).
SELECT O.NAZEV AS OKRSEK,
  K.PRAJM AS PRAJM,
  K.OSCIS AS OSCIS,
  K.ULICE + ', ' + K.MESTO AS ADRESA,
  I.dzahajeni AS DZAHAJENI,
  CASE WHEN I.dukonceni < CONVERT(datetime, '99991231') THEN I.dukonceni END AS DUKONCENI
FROM vwInterval I
  INNER JOIN KLIENT K ON K.ID = I.klient
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
WHERE I.dzahajeni < DATEADD(day, 1, @datum) AND I.dukonceni >= DATEADD(day, DATEDIFF(day, 0, @datum), 0)
  AND NOT EXISTS (SELECT R.ID FROM revize R WHERE R.KLIENT = K.ID AND R.DATUM < DATEADD(day, 1, @datum))
ORDER BY K.PRIJMENI, K.JMENO
