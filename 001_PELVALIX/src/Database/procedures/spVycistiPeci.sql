-- params:
-- Debug › Smrskni péči: removes the care records that record nothing (POCET 0 or empty): the calendars and meal sheets set a
-- cancelled day's POCET to 0 rather than delete the row.
DELETE FROM PECE WHERE ISNULL(POCET, 0) = 0
