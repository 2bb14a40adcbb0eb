-- params: @datumOd, @datumDo
-- The care-allowance degrees in force in a period (rptZavislostObdobi, rptZavislostiStupne, rptZavislostiGraf): each
-- ZAVISLOST record from its DATUM until the client's next one that overlaps @datumOd through the day @datumDo, with the
-- client's district (NAZEV), ID and name, the record's date, the degree (5 shown as "4+") and the degree in words.
SELECT O.NAZEV AS NAZEV,
  K.ID AS ID,
  K.PRAJM AS PRAJM,
  Z.DATUM AS DATUM,
  CASE WHEN Z.STUPEN = 5 THEN '4+' ELSE CAST(Z.STUPEN AS varchar(2)) END AS STUPEN,
  CASE Z.STUPEN WHEN 0 THEN 'žádná závislost' WHEN 1 THEN 'lehká závislost' WHEN 2 THEN 'středně těžká závislost'
    WHEN 3 THEN 'těžká závislost' WHEN 4 THEN 'úplná závislost' WHEN 5 THEN 'úplná závislost (4+)' END AS SLOVY
FROM ZAVISLOST Z
  INNER JOIN KLIENT K ON K.ID = Z.KLIENT
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
WHERE Z.DATUM < DATEADD(day, 1, @datumDo)
  AND NOT EXISTS (SELECT Z2.ID FROM ZAVISLOST Z2 WHERE Z2.KLIENT = Z.KLIENT AND Z2.DATUM > Z.DATUM AND Z2.DATUM <= @datumOd)
ORDER BY K.PRIJMENI, K.JMENO, Z.DATUM
