-- params: @rok, @pouzeZamestnanceSPracPomery
-- The workers of the MPSV employee statistics of the year @rok (rptMPSV_Zamestnanci2020, the export's
-- KartaZamestnance):
-- those in the statement (PRACOVNIK.VYKAZ_MPSV) with a career (KARIERA) of an MPSV form of work (FORMA_ZENTETRO 1–3,
-- vwPracovniFormy) in the year; with @pouzeZamestnanceSPracPomery 1 only those employed (form 1). POHLAVI 'M' or 'Ž',
-- VZDELANI his education code, PRAXE the whole years since his first career began, POCET_LET those since his first
-- employment (form 1) began, both counted to the end of the year.
SELECT P.ID AS ID, P.PRAJM AS PRAJM,
  CASE WHEN P.MUZ = 1 THEN 'M' ELSE 'Ž' END AS POHLAVI,
  P.OSCIS AS OSCIS, P.NAROZENDNE AS NAROZENDNE, P.VZDELANI AS VZDELANI,
  CAST(FLOOR(DATEDIFF(day, (SELECT MIN(KA.DATUMOD) FROM KARIERA KA WHERE KA.PRACOVNIK = P.ID),
    CAST(CAST(@rok AS varchar(4)) + '-12-31' AS datetime)) / 365.25) AS decimal(17, 0)) AS PRAXE,
  CAST(FLOOR(DATEDIFF(day, (SELECT MIN(KA.DATUMOD) FROM KARIERA KA WHERE KA.PRACOVNIK = P.ID AND KA.FORMA_ZENTETRO = 1),
    CAST(CAST(@rok AS varchar(4)) + '-12-31' AS datetime)) / 365.25) AS decimal(17, 0)) AS POCET_LET
FROM PRACOVNIK P
WHERE P.VYKAZ_MPSV = 1
  AND EXISTS (SELECT KA.ID FROM KARIERA KA
              WHERE KA.PRACOVNIK = P.ID AND KA.FORMA_ZENTETRO < 4 AND (ISNULL(@pouzeZamestnanceSPracPomery, 0) = 0 OR KA.FORMA_ZENTETRO = 1)
                AND YEAR(KA.DATUMOD) <= @rok AND (KA.DATUMDO IS NULL OR YEAR(KA.DATUMDO) >= @rok))
ORDER BY P.PRIJMENI, P.JMENO
