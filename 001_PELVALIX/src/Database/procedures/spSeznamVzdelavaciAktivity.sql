-- params: @datumOd, @datumDo
-- The training register (TypAgendy.VzdelavaciAktivita): VZDELAVANI held from @datumOd through the day @datumDo (an empty bound
-- does not limit), with its state and form in words, the count of participating workers (VZDELAVANI_PRACOVNIK) and the total
-- price: the price once for a priced event (CENA_AKCE), otherwise per participant. State and form in the words of the views
-- vwVzdelavaciAktivityStav and vwVzdelavaciAktivityFormy.
SELECT V.ID AS ID,
  V.DATUM AS [Datum],
  V.STAV AS STAV_ID,
  CASE V.STAV WHEN 1 THEN 'plánovaná' WHEN 2 THEN 'proběhlá' WHEN 3 THEN 'zrušená' END AS [Stav],
  CASE V.FORMA WHEN 1 THEN 'školicí akce' WHEN 2 THEN 'stáž' WHEN 3 THEN 'konference' END AS [Forma],
  V.NAZEV AS [Název],
  V.HODINY AS [Hodiny],
  V.KREDITY AS [Kredity],
  V.CENA AS [Cena],
  (SELECT COUNT(*) FROM VZDELAVANI_PRACOVNIK VP WHERE VP.VZDELAVANI = V.ID) AS [Účastníci],
  CAST(CASE WHEN V.CENA_AKCE = 1 THEN V.CENA ELSE V.CENA * (SELECT COUNT(*) FROM VZDELAVANI_PRACOVNIK VP WHERE VP.VZDELAVANI = V.ID) END AS money) AS [Celková cena]
FROM VZDELAVANI V
WHERE (@datumOd IS NULL OR V.DATUM >= @datumOd)
  AND (@datumDo IS NULL OR V.DATUM < DATEADD(day, 1, @datumDo))
ORDER BY V.DATUM DESC
