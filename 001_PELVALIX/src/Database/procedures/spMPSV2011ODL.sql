-- params:
-- Respite care (odlehčovací služby, OKPSLUZBA 8) in the year 2011, in the columns of the years 2010–2012 (field and
-- ambulant): days, hours and meetings per form, meals, the decree's activities per form (dbo.fnMPSVPece).
SELECT F.ID AS ID, F.PRAJM AS prajm, F.OSCIS AS OSCIS, F.MUZ AS MUZ, F.NAROZENDNE AS narozendne, F.OKPCILOVA AS OKPCILOVA,
  CAST(F.POCETDNU AS int) AS pocetdnu,
  CAST(F.HODIN_T AS int) AS hodinterennich,
  CAST(F.HODIN_A AS int) AS hodinambulantnich,
  CAST(F.NAVSTEV_T AS int) AS navstevterennich,
  CAST(F.NAVSTEV_A AS int) AS navstevambulantnich,
  CAST(CASE WHEN F.STRAVA_T + F.STRAVA_A + F.STRAVA_P > 0 THEN 1 ELSE 0 END AS int) AS mastravu,
  CAST(F.K1_T AS int) AS beznapeceterennich,
  CAST(F.K1_A AS int) AS beznapeceambulantnich,
  CAST(F.K2_T AS int) AS hygienaterennich,
  CAST(F.K2_A AS int) AS hygienaambulantnich,
  CAST(F.K7_T AS int) AS kontaktspterennich,
  CAST(F.K7_A AS int) AS kontaktspambulantnich,
  CAST(F.K8_T AS int) AS vychovneterennich,
  CAST(F.K8_A AS int) AS vychovneambulantnich,
  CAST(F.K9_T AS int) AS pravazajmyterennich,
  CAST(F.K9_A AS int) AS pravazajmyambulantnich,
  CAST(F.K10_T AS int) AS terapeuticketerennich,
  CAST(F.K10_A AS int) AS terapeutickeambulantnich
FROM dbo.fnMPSVPece(2011) F
ORDER BY F.PRAJM
