-- params:
-- The risks code list of the social service cards (KSSRIZIKO) with their wording.
SELECT ID, NAZEV, ZNENI FROM KSSRIZIKO ORDER BY NAZEV
