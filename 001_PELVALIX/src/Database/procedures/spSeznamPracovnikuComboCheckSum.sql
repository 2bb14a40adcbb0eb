-- params:
-- Two result sets: the worker list of the combos (PracovniciCache), then its checksum (as dbo.fnCheckSumPracovnici).
SELECT P.ID AS ID,
  ISNULL(P.PRIJMENI, '') + ' ' + ISNULL(P.JMENO, '') AS [Pracovník],
  CASE WHEN P.AKTUALNI = 1 THEN 'Aktuální' ELSE 'Ukončený' END AS Status,
  P.OSCIS AS [Os. číslo],
  P.BARVA AS BARVA
FROM PRACOVNIK P
ORDER BY P.PRIJMENI, P.JMENO
SELECT CAST(COUNT(*) + ISNULL(SUM(ID), 0) + ISNULL(SUM(AKTUALNI), 0) + ISNULL(SUM(ISNULL(BARVA, 0) % 1000), 0) + ISNULL(SUM(LEN(ISNULL(PRIJMENI, '') + ISNULL(JMENO, ''))), 0) AS int) AS CHECK_SUM
FROM PRACOVNIK
