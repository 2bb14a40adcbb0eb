-- params:
-- Debug › Přeindexuj and the SQL console's "Přeindexovat": rebuilds the indexes of every table.
EXEC sp_MSforeachtable 'ALTER INDEX ALL ON ? REBUILD'
