-- params: @ukon, @Okrsek, @Donator, @rsablona, @JenPlatne, @dzahajeniOd, @dzahajeniDo
-- The contracts' services register (TypAgendy.UkonySmlouvy): the services (UKONY) of the contracts, one row each, with the
-- contract's price against the list price (UKON.BEZNACENA). Filters as spPS9BeginSmlouva, and @ukon the service's name and
-- @Donator the municipal office (empty: any). [Hodnota péče] is the contract's price, as spPS9BeginSmlouva sums it.
SELECT Y.ID AS ID,
  R.ID AS ROZHODNUTI_ID,
  K.ID AS KLIENT_ID,
  U.ID AS UKON_ID,
  K.PRAJM AS [Klient],
  O.NAZEV AS [Okrsek],
  D.NAZEV AS [Obecní úřad],
  R.CJEDNACI AS [Číslo jednací],
  R.DZAHAJENI AS [Platí od],
  R.DUKONCENI AS [Platí do],
  CASE WHEN EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.ID = R.ID) THEN 'Ano' ELSE 'Ne' END AS [Platné],
  U.NAZEV AS [Úkon],
  Y.CENA AS [Sml. cena],
  U.BEZNACENA AS [Čís. cena],
  CAST(ISNULL(Y.CENA, 0) - ISNULL(U.BEZNACENA, 0) AS money) AS [Rozdíl],
  Y.CENAOBEDA AS [Cena oběda],
  Y.VYCHOZIPOCET AS [Výchozí počet],
  Y.CAS AS [Odhad času],
  U.FAKULTATIVNI AS [Fakultativní],
  Y.CENA AS [Hodnota péče],
  P.PRAJM AS [Pečovatelka],
  CASE WHEN U.aktualni = 1 THEN 'aktuální' ELSE 'ne' END AS [Aktuální úkon],
  U.BARVA AS BARVA,
  P.BARVA AS PRACOVNIK_BARVA
FROM UKONY Y
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  INNER JOIN UKON U ON U.ID = Y.UKON
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
  LEFT JOIN DONATOR D ON D.ID = K.DONATOR
  LEFT JOIN RSABLONA S ON S.ID = R.RSABLONA
  LEFT JOIN PRACOVNIK P ON P.ID = Y.VYCHOZI_PECOVATELKA
WHERE (ISNULL(@ukon, '') = '' OR U.NAZEV = @ukon)
  AND (ISNULL(@Okrsek, '') = '' OR O.NAZEV LIKE @Okrsek + '%')
  AND (ISNULL(@Donator, '') = '' OR D.NAZEV = @Donator)
  AND (ISNULL(@rsablona, '') = '' OR S.NAZEV = @rsablona)
  AND (ISNULL(@JenPlatne, 0) = 0 OR EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.ID = R.ID))
  AND (@dzahajeniOd IS NULL OR R.DZAHAJENI >= @dzahajeniOd)
  AND (@dzahajeniDo IS NULL OR R.DZAHAJENI <= @dzahajeniDo)
ORDER BY K.PRIJMENI, K.JMENO, R.DZAHAJENI DESC, U.NAZEV
