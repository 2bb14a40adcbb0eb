-- params: @klient
-- The client card's loans tab: the transfer documents (POHYB, the movements to the client, POCET > 0), one row per document
-- (Doklad) with its date, the value of the things lent (POCET × CENA) and the rent (POCET × PUJCOVNE), its note, the number of
-- its first movement and its year.
SELECT MIN(P.ID) AS ID,
  MIN(P.DATUM) AS [Datum],
  P.DOKLAD AS [Doklad],
  MAX(P.LEGENDA) AS [Popis],
  CAST(SUM(P.POCET * ISNULL(P.CENA, 0)) AS money) AS [Hodnota věcí],
  CAST(SUM(P.POCET * ISNULL(P.PUJCOVNE, 0)) AS money) AS [Půjčovné],
  MIN(P.ID) AS [Číslo],
  YEAR(MIN(P.DATUM)) AS [Rok]
FROM POHYB P
WHERE P.KLIENT = @klient AND P.POCET > 0
GROUP BY P.DOKLAD
ORDER BY MIN(P.DATUM) DESC
