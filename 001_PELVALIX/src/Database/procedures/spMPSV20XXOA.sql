-- params: @rok
-- Personal assistance (osobní asistence, OKPSLUZBA 3), rptMPSV2013_OA: field hours and meetings, for each client in the
-- MPSV statistics of the year @rok (dbo.fnMPSVPece).
SELECT F.ID AS ID, F.PRAJM AS prajm, F.OSCIS AS OSCIS, F.MUZ AS MUZ, F.NAROZENDNE AS narozendne, F.OKPCILOVA AS OKPCILOVA,
  CAST(F.HODIN_T AS int) AS hodinterennich,
  CAST(F.NAVSTEV_T AS int) AS navstevterennich
FROM dbo.fnMPSVPece(@rok) F
ORDER BY F.PRAJM
