-- params:
-- Same value as the second result set of dbo.spSeznamKlientuComboCheckSum.
RETURN (SELECT CAST(COUNT(*) + ISNULL(SUM(ID), 0) + ISNULL(SUM(LEN(ISNULL(PRIJMENI, '') + ISNULL(JMENO, '') + ISNULL(ULICE, '') + ISNULL(MESTO, ''))), 0) AS int) FROM KLIENT)
