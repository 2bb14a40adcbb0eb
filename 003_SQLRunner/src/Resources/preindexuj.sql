-- Přeindexování všech tabulek vybrané databáze a aktualizace statistik
EXEC sp_MSforeachtable 'ALTER INDEX ALL ON ? REBUILD'
GO
EXEC sp_updatestats
