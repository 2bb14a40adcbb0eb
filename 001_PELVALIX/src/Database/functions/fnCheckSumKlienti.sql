-- params:
-- returns: int
-- Same value as the second result set of dbo.spSeznamKlientuComboCheckSum.
(SELECT COUNT(*) + ISNULL(SUM(ID), 0) + ISNULL(SUM(LEN(ISNULL(PRIJMENI, '') + ISNULL(JMENO, '') + ISNULL(ULICE, '') + ISNULL(MESTO, ''))), 0) FROM KLIENT)
