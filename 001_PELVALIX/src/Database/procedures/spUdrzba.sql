-- params:
-- Soubor › Údržba: the database maintenance: removes the empty care records, rebuilds the indexes and updates the statistics.
EXEC spVycistiPeci
EXEC spPreindexuj
EXEC sp_updatestats
