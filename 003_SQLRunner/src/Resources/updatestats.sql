-- Aktualizace statistik vybrané databáze
EXEC sp_updatestats
