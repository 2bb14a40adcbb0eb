-- params: @id, @Zkratka, @Nazev, @cenaobeda, @cenaobedap
-- Stores a new meal type (CISOBEDA; LINQ's insert of a CISOBEDA goes through DDataContext.InsertCISOBEDA) with its prices for
-- clients and workers, and gives back its ID in @id.
INSERT INTO CISOBEDA (ZKRATKA, NAZEV, CENAOBEDA, CENAOBEDAP) VALUES (@Zkratka, @Nazev, @cenaobeda, @cenaobedap)
SELECT @id = SCOPE_IDENTITY()
