-- params:
-- The check of the services before the MPSV statistics of 2009 (rptKontrolaUkonu): the basic services (UKON.FAKULTATIVNI 0)
-- given in 2009 that have no activity of the decree (VYHLASKOVA_KATEGORIE). No rows: every one has its category.
SELECT U.NAZEV AS nazev
FROM UKON U
WHERE U.FAKULTATIVNI = 0 AND U.VYHLASKOVA_KATEGORIE IS NULL
  AND U.ID IN (SELECT Y.UKON FROM UKONY Y INNER JOIN PECE PE ON PE.UKONY = Y.ID WHERE YEAR(PE.DATUM) = 2009 AND PE.POCET > 0)
ORDER BY U.NAZEV
