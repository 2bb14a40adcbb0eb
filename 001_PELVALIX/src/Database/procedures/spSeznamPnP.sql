-- params: @statusKlient, @Okrsek, @pnp0, @pnp1, @pnp2, @pnp3, @pnp4, @pnp5, @vseNeboPosledni
-- The care-allowance register (TypAgendy.Zavislost): the ZAVISLOST records. @statusKlient as in spPs9Klienti (0 with a valid
-- contract, 1 without, 2 all), @Okrsek a prefix of the district, @pnp0..@pnp5 the degrees shown (5 is "4+"),
-- @vseNeboPosledni 1 every record, 0 only each client's latest.
SELECT Z.ID AS ID,
  K.PRAJM AS [Klient],
  O.NAZEV AS [Okrsek],
  O.BARVA AS OKRSEK_BARVA,
  Z.DATUM AS [Datum od],
  Z.STUPEN AS [Stupeň],
  CASE WHEN Z.STUPEN = 5 THEN '4+' ELSE CAST(Z.STUPEN AS varchar(2)) END AS STUPEN2,
  CASE Z.STUPEN WHEN 0 THEN '0 - žádná závislost' WHEN 1 THEN '1 - lehká závislost' WHEN 2 THEN '2 - středně těžká závislost'
    WHEN 3 THEN '3 - těžká závislost' WHEN 4 THEN '4 - úplná závislost' WHEN 5 THEN '4+ - úplná závislost' END AS [Stupeň slovy],
  CASE WHEN Z.VYJIMKA = 1 THEN 'Ano' ELSE 'Ne' END AS [Vyjímka]
FROM ZAVISLOST Z
  INNER JOIN KLIENT K ON K.ID = Z.KLIENT
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
WHERE (ISNULL(@statusKlient, 2) = 2
    OR (@statusKlient = 0 AND EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID))
    OR (@statusKlient = 1 AND NOT EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)))
  AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
  AND ((Z.STUPEN = 0 AND @pnp0 = 1) OR (Z.STUPEN = 1 AND @pnp1 = 1) OR (Z.STUPEN = 2 AND @pnp2 = 1)
    OR (Z.STUPEN = 3 AND @pnp3 = 1) OR (Z.STUPEN = 4 AND @pnp4 = 1) OR (Z.STUPEN = 5 AND @pnp5 = 1))
  AND (ISNULL(@vseNeboPosledni, 1) = 1
    OR NOT EXISTS (SELECT Z2.ID FROM ZAVISLOST Z2 WHERE Z2.KLIENT = Z.KLIENT AND (Z2.DATUM > Z.DATUM OR (Z2.DATUM = Z.DATUM AND Z2.ID > Z.ID))))
ORDER BY K.PRIJMENI, K.JMENO, Z.DATUM DESC
