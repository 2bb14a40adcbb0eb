-- params:
-- The ways-of-support code list of the social service cards (KSSZPUSOBPODPORY) with their wording.
SELECT ID, NAZEV, ZNENI FROM KSSZPUSOBPODPORY ORDER BY NAZEV
