-- params: @rok
-- Emergency care (tísňová péče, OKPSLUZBA 5), rptMPSV2018_TP: whether each activity was given, for each client in the
-- MPSV statistics of the year @rok (dbo.fnMPSVPece).
SELECT F.ID AS ID, F.PRAJM AS prajm, F.OSCIS AS OSCIS, F.MUZ AS MUZ, F.NAROZENDNE AS narozendne, F.OKPCILOVA AS OKPCILOVA,
  CAST(CASE WHEN F.K7 > 0 THEN 1 ELSE 0 END AS bit) AS kontaktsp,
  CAST(CASE WHEN F.K9 > 0 THEN 1 ELSE 0 END AS bit) AS pravazajmy,
  CAST(CASE WHEN F.K10 > 0 THEN 1 ELSE 0 END AS bit) AS terapeuticke,
  CAST(CASE WHEN F.K11 > 0 THEN 1 ELSE 0 END AS bit) AS hlaselekomunikace,
  CAST(CASE WHEN F.K12 > 0 THEN 1 ELSE 0 END AS bit) AS zachranka
FROM dbo.fnMPSVPece(@rok) F
ORDER BY F.PRAJM
