-- params:
-- returns: int
-- Same value as the second result set of dbo.spSeznamKlientuComboCheckSum (the clients and their contracts in force, which give their status).
(SELECT COUNT(*) + ISNULL(SUM(ID), 0) + ISNULL(SUM(LEN(ISNULL(PRIJMENI, '') + ISNULL(JMENO, '') + ISNULL(ULICE, '') + ISNULL(MESTO, ''))), 0)
  + (SELECT COUNT(*) + ISNULL(SUM(ID), 0) FROM vwIntervalAktivni) FROM KLIENT)
