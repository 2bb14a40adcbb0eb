-- params: @rok
-- Day care centres (denní stacionáře, OKPSLUZBA 10), rptMPSV2013_DS: days, ambulant hours and the decree's activities,
-- for each client in the MPSV statistics of the year @rok (dbo.fnMPSVPece).
SELECT F.ID AS ID, F.PRAJM AS prajm, F.OSCIS AS OSCIS, F.MUZ AS MUZ, F.NAROZENDNE AS narozendne, F.OKPCILOVA AS OKPCILOVA,
  CAST(F.POCETDNU AS int) AS pocetdnu,
  CAST(F.HODIN_A AS int) AS hodinambulantnich,
  CAST(F.K1 AS int) AS beznapece,
  CAST(F.K2 AS int) AS hygiena,
  CAST(F.K7 AS int) AS kontaktSP,
  CAST(F.K8 AS int) AS vychovne,
  CAST(F.K9 AS int) AS pravazajmy,
  CAST(F.K10 AS int) AS terapeuticke,
  CAST(CASE WHEN F.STRAVA_T + F.STRAVA_A + F.STRAVA_P > 0 THEN 1 ELSE 0 END AS int) AS mastravu
FROM dbo.fnMPSVPece(@rok) F
ORDER BY F.PRAJM
