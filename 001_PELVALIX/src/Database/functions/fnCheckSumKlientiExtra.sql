-- params:
-- returns: int
-- Same value as the second result set of dbo.spSeznamKlientuExtraComboCheckSum.
(SELECT COUNT(*) + ISNULL(SUM(ID), 0) + ISNULL(SUM(PLANOVAT), 0) + ISNULL(SUM(LEN(ISNULL(PRIJMENI, '') + ISNULL(JMENO, ''))), 0) FROM KLIENT)
