-- params: @rok
-- The check of personal numbers before the MPSV statistics of the year @rok (rptKontrolaOsCis): the clients of that
-- year's statistics (marked for the export, KLIENT.EXPORT_MPSV, with care in @rok) whose personal number (OSCIS) is
-- missing or held by another of them; the export identifies each client by it. No rows: all numbers are right.
SELECT K.PRAJM AS PRAJM, O.NAZEV AS OKRSEK, K.OSCIS AS OSCIS
FROM KLIENT K
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
WHERE K.ID IN (SELECT R.KLIENT FROM ROZHODNUTI R INNER JOIN UKONY Y ON Y.ROZHODNUTI = R.ID INNER JOIN PECE PE ON PE.UKONY = Y.ID
               WHERE YEAR(PE.DATUM) = @rok AND PE.POCET > 0)
  AND K.EXPORT_MPSV = 1
  AND (K.OSCIS IS NULL OR EXISTS (
    SELECT K2.ID FROM KLIENT K2
    WHERE K2.OSCIS = K.OSCIS AND K2.ID <> K.ID AND K2.EXPORT_MPSV = 1
      AND K2.ID IN (SELECT R.KLIENT FROM ROZHODNUTI R INNER JOIN UKONY Y ON Y.ROZHODNUTI = R.ID INNER JOIN PECE PE ON PE.UKONY = Y.ID
                    WHERE YEAR(PE.DATUM) = @rok AND PE.POCET > 0)))
ORDER BY K.OSCIS, K.PRIJMENI, K.JMENO
