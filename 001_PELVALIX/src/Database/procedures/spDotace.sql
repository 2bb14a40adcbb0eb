-- params: @DatumOd, @DatumDo
-- Municipal subsidies by client (rptDotace, "Vyúčtování dotací"): per municipal office of the client (DONATOR; '?? nezadaná
-- obec' without one) and client, the subsidy for his care from @DatumOd through the day @DatumDo: POCET × the subsidy per unit
-- of the contract's service (UKONY.DOTACE, else the service's UKON.DOTACE), services with a subsidy only.
SELECT ISNULL(D.NAZEV, '?? nezadaná obec') AS DONATOR, K.PRAJM AS PRAJM, K.ULICE AS ULICE, K.PSC AS PSC, K.MESTO AS MESTO,
  CAST(SUM(PE.POCET * ISNULL(Y.DOTACE, U.DOTACE)) AS money) AS DOTACECELKEM
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN UKON U ON U.ID = Y.UKON
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  LEFT JOIN DONATOR D ON D.ID = K.DONATOR
WHERE PE.DATUM >= @DatumOd AND PE.DATUM < DATEADD(day, 1, @DatumDo) AND PE.POCET <> 0 AND ISNULL(Y.DOTACE, U.DOTACE) <> 0
GROUP BY D.NAZEV, K.ID, K.PRAJM, K.PRIJMENI, K.JMENO, K.ULICE, K.PSC, K.MESTO
ORDER BY D.NAZEV, K.PRIJMENI, K.JMENO
