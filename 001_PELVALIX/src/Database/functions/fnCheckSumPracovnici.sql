-- params:
-- returns: int
-- Same value as the second result set of dbo.spSeznamPracovnikuComboCheckSum.
(SELECT COUNT(*) + ISNULL(SUM(ID), 0) + ISNULL(SUM(AKTUALNI), 0) + ISNULL(SUM(ISNULL(BARVA, 0) % 1000), 0) + ISNULL(SUM(LEN(ISNULL(PRIJMENI, '') + ISNULL(JMENO, ''))), 0) FROM PRACOVNIK)
