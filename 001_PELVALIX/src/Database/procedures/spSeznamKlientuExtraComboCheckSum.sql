-- params:
-- Two result sets: clients for planning (KlientiExtraCache), then the checksum (as dbo.fnCheckSumKlientiExtra).
SELECT K.ID AS ID, ISNULL(K.PRIJMENI, '') + ' ' + ISNULL(K.JMENO, '') AS PRAJM, K.PLANOVAT AS PLANOVAT
FROM KLIENT K
ORDER BY K.PRIJMENI, K.JMENO
SELECT CAST(COUNT(*) + ISNULL(SUM(ID), 0) + ISNULL(SUM(PLANOVAT), 0) + ISNULL(SUM(LEN(ISNULL(PRIJMENI, '') + ISNULL(JMENO, ''))), 0) AS int) AS CHECK_SUM
FROM KLIENT
