-- params:
-- The check of the workers before the MPSV employee statistics (rptMPSV2013_zamestnanci_kontrola, every year from
-- 2013):
-- the workers in the statement (PRACOVNIK.VYKAZ_MPSV) whose personal number (OSCIS) is missing or held by another of
-- them; the export identifies each worker by it. No rows: all numbers are right.
SELECT P.ID AS ID, P.PRAJM AS PRAJM, P.OSCIS AS OSCIS
FROM PRACOVNIK P
WHERE P.VYKAZ_MPSV = 1
  AND (P.OSCIS IS NULL OR EXISTS (SELECT P2.ID FROM PRACOVNIK P2 WHERE P2.OSCIS = P.OSCIS AND P2.ID <> P.ID AND P2.VYKAZ_MPSV = 1))
ORDER BY P.OSCIS, P.PRIJMENI, P.JMENO
