-- params: @rok
-- Care service (pečovatelská služba, OKPSLUZBA 4), rptMPSV2013_pecovatelska and the export's PecovatelskaSluzba: hours
-- and meetings in the field and ambulant, meals, washing and ironing, large shopping, care without payment, for each
-- client in the MPSV statistics of the year @rok (dbo.fnMPSVPece).
SELECT F.ID AS ID, F.PRAJM AS prajm, F.OSCIS AS OSCIS, F.MUZ AS MUZ, F.NAROZENDNE AS narozendne, F.OKPCILOVA AS OKPCILOVA,
  CAST(F.HODIN_T AS int) AS hodinterennich,
  CAST(F.HODIN_A AS int) AS hodinambulantnich,
  CAST(F.NAVSTEV_T AS int) AS navstevterennich,
  CAST(F.NAVSTEV_A AS int) AS navstevambulantnich,
  CAST(CASE WHEN F.STRAVA_T + F.STRAVA_A + F.STRAVA_P > 0 THEN 1 ELSE 0 END AS int) AS mastravu,
  CAST(F.K5 AS int) AS pranizehleni,
  CAST(F.K6 AS int) AS velkynakup,
  CAST(F.ZDARMA AS int) AS mapecizdarma
FROM dbo.fnMPSVPece(@rok) F
ORDER BY F.PRAJM
