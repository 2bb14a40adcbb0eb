-- params: @pracovnik
-- The worker card's training tab: the training activities (VZDELAVANI) the worker takes part in (VZDELAVANI_PRACOVNIK),
-- the latest first, with state and form in the words of vwVzdelavaciAktivityStav and vwVzdelavaciAktivityFormy and the
-- count of participants.
SELECT VP.ID AS ID, V.ID AS VZDELAVANI, V.DATUM AS [Datum], V.STAV AS STAV_ID,
  (SELECT S.STAV FROM vwVzdelavaciAktivityStav S WHERE S.ID = V.STAV) AS [Stav],
  (SELECT F.FORMA FROM vwVzdelavaciAktivityFormy F WHERE F.ID = V.FORMA) AS [Forma],
  V.NAZEV AS [Název], V.HODINY AS [Hodin],
  (SELECT COUNT(*) FROM VZDELAVANI_PRACOVNIK U WHERE U.VZDELAVANI = V.ID) AS [Účastníci]
FROM VZDELAVANI_PRACOVNIK VP
  INNER JOIN VZDELAVANI V ON V.ID = VP.VZDELAVANI
WHERE VP.PRACOVNIK = @pracovnik
ORDER BY V.DATUM DESC, V.ID DESC
