-- Kontrola integrity vybrané databáze
DBCC CHECKDB WITH NO_INFOMSGS
