-- params: @ID, @Druhpokladny
-- The client's liabilities and receivables (TypAgendy.Pokladna_JedenKlient): the cash-book entries (POKLADNA) of client
-- @ID in date order, the charges (Předpis-úkony -2, Předpis-obědy -1) and the payments (Klient-úkony 2 and its refunds 5,
-- Klient-obědy 1 and its refunds 4, refunds held as negative amounts), each with what the client owes after it: DLUZIUKONY
-- the tasks' charges less their payments so far, DLUZIOBEDY the same for the meals, DLUZI both. @Druhpokladny a prefix of
-- the cash desk's name (empty: all).
SELECT X.ID, X.DATUM, X.STRAVNIK, X.PRAJM, X.POPIS,
  CASE WHEN X.SLOUPEC = -2 THEN X.CASTKA END AS PREDPIS_UKONY,
  CASE WHEN X.SLOUPEC IN (2, 5) THEN X.CASTKA END AS UHRADA_UKONY,
  CASE WHEN X.SLOUPEC = -1 THEN X.CASTKA END AS PREDPIS_OBEDY,
  CASE WHEN X.SLOUPEC IN (1, 4) THEN X.CASTKA END AS UHRADA_OBEDY,
  X.OBDOBI,
  (SELECT CAST(ISNULL(SUM(CASE WHEN Y.SLOUPEC = -2 THEN Y.CASTKA ELSE -Y.CASTKA END), 0) AS money) FROM POKLADNA Y LEFT JOIN DRUHpokladny YD ON YD.ID = Y.DRUHPOKLADNY
    WHERE Y.STRAVNIK = @ID AND Y.SLOUPEC IN (-2, 2, 5) AND (ISNULL(@Druhpokladny, '') = '' OR YD.NAZEV LIKE @Druhpokladny + '%')
      AND (Y.DATUM < X.DATUM OR (Y.DATUM = X.DATUM AND Y.ID <= X.ID))) AS DLUZIUKONY,
  (SELECT CAST(ISNULL(SUM(CASE WHEN Y.SLOUPEC = -1 THEN Y.CASTKA ELSE -Y.CASTKA END), 0) AS money) FROM POKLADNA Y LEFT JOIN DRUHpokladny YD ON YD.ID = Y.DRUHPOKLADNY
    WHERE Y.STRAVNIK = @ID AND Y.SLOUPEC IN (-1, 1, 4) AND (ISNULL(@Druhpokladny, '') = '' OR YD.NAZEV LIKE @Druhpokladny + '%')
      AND (Y.DATUM < X.DATUM OR (Y.DATUM = X.DATUM AND Y.ID <= X.ID))) AS DLUZIOBEDY,
  (SELECT CAST(ISNULL(SUM(CASE WHEN Y.SLOUPEC < 0 THEN Y.CASTKA ELSE -Y.CASTKA END), 0) AS money) FROM POKLADNA Y LEFT JOIN DRUHpokladny YD ON YD.ID = Y.DRUHPOKLADNY
    WHERE Y.STRAVNIK = @ID AND Y.SLOUPEC IN (-2, -1, 1, 2, 4, 5) AND (ISNULL(@Druhpokladny, '') = '' OR YD.NAZEV LIKE @Druhpokladny + '%')
      AND (Y.DATUM < X.DATUM OR (Y.DATUM = X.DATUM AND Y.ID <= X.ID))) AS DLUZI
FROM (SELECT P.ID AS ID, P.DATUM AS DATUM, P.STRAVNIK AS STRAVNIK, K.PRAJM AS PRAJM, P.SLOUPEC AS SLOUPEC, P.CASTKA AS CASTKA, P.OBDOBI AS OBDOBI,
    CAST(CASE P.SLOUPEC WHEN -1 THEN 'Předpis-obědy' WHEN -2 THEN 'Předpis-úkony' WHEN 1 THEN 'Klient-obědy' WHEN 2 THEN 'Klient-úkony'
      WHEN 4 THEN 'Klient-obědy-vratka' WHEN 5 THEN 'Klient-úkony-vratka' END AS varchar(19)) AS POPIS
  FROM POKLADNA P
    INNER JOIN KLIENT K ON K.ID = P.STRAVNIK
    LEFT JOIN DRUHpokladny DP ON DP.ID = P.DRUHPOKLADNY
  WHERE P.STRAVNIK = @ID AND P.SLOUPEC IN (-2, -1, 1, 2, 4, 5)
    AND (ISNULL(@Druhpokladny, '') = '' OR DP.NAZEV LIKE @Druhpokladny + '%')) X
ORDER BY X.DATUM, X.ID
