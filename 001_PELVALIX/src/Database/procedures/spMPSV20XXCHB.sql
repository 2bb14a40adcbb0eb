-- params: @rok
-- Sheltered housing (chráněné bydlení, OKPSLUZBA 15), rptMPSV2014_CHB: days, residential hours and meetings, and
-- whether each activity was given, for each client in the MPSV statistics of the year @rok (dbo.fnMPSVPece).
SELECT F.ID AS ID, F.PRAJM AS prajm, F.OSCIS AS OSCIS, F.MUZ AS MUZ, F.NAROZENDNE AS narozendne, F.OKPCILOVA AS OKPCILOVA,
  CAST(F.POCETDNU AS int) AS pocetdnu,
  CAST(F.HODIN_P AS int) AS hodinpobytovych,
  CAST(F.NAVSTEV_P AS int) AS navstevpobytovych,
  CAST(CASE WHEN F.STRAVA_T + F.STRAVA_A + F.STRAVA_P > 0 THEN 1 ELSE 0 END AS bit) AS mastravu,
  CAST(CASE WHEN F.K4 > 0 THEN 1 ELSE 0 END AS bit) AS pomocdomapobytovych,
  CAST(CASE WHEN F.K7 > 0 THEN 1 ELSE 0 END AS bit) AS kontaktpobytovych,
  CAST(CASE WHEN F.K8 > 0 THEN 1 ELSE 0 END AS bit) AS vychovnepobytovych,
  CAST(CASE WHEN F.K9 > 0 THEN 1 ELSE 0 END AS bit) AS pravazajmypobytovych,
  CAST(CASE WHEN F.K10 > 0 THEN 1 ELSE 0 END AS bit) AS terapeutickepobytovych,
  CAST(CASE WHEN F.K3 > 0 THEN 1 ELSE 0 END AS bit) AS pomocstravapobytovych
FROM dbo.fnMPSVPece(@rok) F
ORDER BY F.PRAJM
