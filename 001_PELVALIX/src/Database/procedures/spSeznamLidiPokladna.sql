-- params: @Sloupec, @Okrsek
-- The people a cash-desk entry (POKLADNA.StravniciList) can concern for an operation that is neither a client's nor a
-- worker's: the outside diners (CIVILISTA) for 'Cizí strávník-obědy' (SLOUPEC 10), nobody for the others (bank, other
-- income and expense). Outside diners have no district, so @Okrsek does not limit them.
SELECT C.ID AS ID, CAST(C.PRAJM AS varchar(101)) AS [Jméno], CAST(CASE WHEN C.AKTUALNI = 1 THEN 'aktuální' ELSE 'bývalý' END AS varchar(8)) AS Status,
  C.OSCIS AS [Os. číslo]
FROM CIVILISTA C
WHERE @Sloupec = 10
ORDER BY C.PRIJMENI, C.JMENO
