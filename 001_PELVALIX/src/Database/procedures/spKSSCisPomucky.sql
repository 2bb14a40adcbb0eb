-- params:
-- The aids code list of the social service cards (KSSPOMUCKA).
SELECT ID, NAZEV FROM KSSPOMUCKA ORDER BY NAZEV
