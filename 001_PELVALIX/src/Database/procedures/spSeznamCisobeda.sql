-- params:
-- The meal types register (TypAgendy.Cisobeda): every meal type (CISOBEDA) with its prices for clients, workers and outside diners.
SELECT C.ID AS ID,
  C.ZKRATKA AS [Zkratka],
  C.NAZEV AS [Název],
  C.CENAOBEDA AS [Cena pro klienty],
  C.CENAOBEDAP AS [Cena pro pracovníky],
  C.CENAOBEDAC AS [Cena pro cizí strávníky]
FROM CISOBEDA C
ORDER BY C.NAZEV
