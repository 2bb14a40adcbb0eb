-- params: @RevizeID
-- The printed care plan (rptIPP): the plan (revize) with the client's name, address, phone, birth date, diagnosis, mobility and
-- key (KLIC), the key worker and his phone, and the plan's number among the client's plans (PORADI).
SELECT R.ID AS id,
  R.DATUM AS datum,
  R.zamerenipece AS zamerenipece,
  R.POPIS_SITUACE AS POPIS_SITUACE,
  R.oscil AS oscil,
  R.poznamka AS poznamka,
  R.revize AS revize,
  R.HODNOCENI_KLIENT AS hodnoceni_klient,
  R.HODNOCENI_ORGANIZACE AS hodnoceni_organizace,
  R.VLASTNIZDROJE AS vlastnizdroje,
  R.RIZIKA AS rizika,
  P.PRAJM AS klicovy,
  P.TELEFON AS klicovytelefon,
  K.TITUL AS titul,
  K.PRAJM AS prajm,
  K.ULICE AS ulice,
  K.PSC AS psc,
  K.MESTO AS mesto,
  K.TELEFON AS telefon,
  K.NAROZENDNE AS narozendne,
  K.DIAGNOZA AS diagnoza,
  PO.NAZEV AS pohyblivost,
  KL.NAZEV AS klic,
  ISNULL(K.ULICE, '') + ', ' + ISNULL(K.PSC, '') + ' ' + ISNULL(K.MESTO, '') AS ADRESA,
  (SELECT COUNT(*) FROM revize R2 WHERE R2.KLIENT = R.KLIENT AND (R2.DATUM < R.DATUM OR (R2.DATUM = R.DATUM AND R2.ID <= R.ID))) AS PORADI
FROM revize R
  INNER JOIN KLIENT K ON K.ID = R.KLIENT
  LEFT JOIN PRACOVNIK P ON P.ID = R.klicovy
  LEFT JOIN POHYBLIVOST PO ON PO.ID = K.POHYBLIVOST
  LEFT JOIN KLIC KL ON KL.ID = K.KLIC
WHERE R.ID = @RevizeID
