-- params: @SeznamID, @Datumod, @DatumDo
-- The meal vouchers (the meals register's Tisk › Stravenky): for the diners the comma-separated @SeznamID lists by the
-- register's ENTITA_A_ID (K client, P worker, C outside diner, then the ID), one voucher per day with a meal from @Datumod
-- through the day @DatumDo: clients' meal services (PECE of UKON.OBEDOVY, nazev the service), workers' OBEDYP, outside
-- diners' OBEDYC; DIETA the kind of meal (CISOBEDA). The report starts a page per diner (ID).
SELECT K.ID AS ID, K.PRAJM AS prajm, PE.DATUM AS datum, CO.NAZEV AS DIETA, U.NAZEV AS nazev
FROM PECE PE
  INNER JOIN UKONY Y ON Y.ID = PE.UKONY
  INNER JOIN ROZHODNUTI R ON R.ID = Y.ROZHODNUTI
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  INNER JOIN UKON U ON U.ID = Y.UKON
  LEFT JOIN CISOBEDA CO ON CO.ID = PE.CISOBEDA
WHERE U.OBEDOVY = 1 AND PE.POCET > 0 AND PE.DATUM >= @Datumod AND PE.DATUM < DATEADD(day, 1, @DatumDo)
  AND ',' + ISNULL(@SeznamID, '') + ',' LIKE '%,K' + CAST(K.ID AS varchar(12)) + ',%'
UNION ALL
SELECT P.ID, P.PRAJM, OP.DATUM, CO.NAZEV, NULL
FROM OBEDYP OP
  INNER JOIN PRACOVNIK P ON P.ID = OP.PRACOVNIK
  LEFT JOIN CISOBEDA CO ON CO.ID = OP.CISOBEDA
WHERE OP.POCET > 0 AND OP.DATUM >= @Datumod AND OP.DATUM < DATEADD(day, 1, @DatumDo)
  AND ',' + ISNULL(@SeznamID, '') + ',' LIKE '%,P' + CAST(P.ID AS varchar(12)) + ',%'
UNION ALL
SELECT C.ID, C.PRAJM, OC.DATUM, CO.NAZEV, NULL
FROM OBEDYC OC
  INNER JOIN CIVILISTA C ON C.ID = OC.CIVILISTA
  LEFT JOIN CISOBEDA CO ON CO.ID = OC.CISOBEDA
WHERE OC.POCET > 0 AND OC.DATUM >= @Datumod AND OC.DATUM < DATEADD(day, 1, @DatumDo)
  AND ',' + ISNULL(@SeznamID, '') + ',' LIKE '%,C' + CAST(C.ID AS varchar(12)) + ',%'
ORDER BY 2, 1, 3
