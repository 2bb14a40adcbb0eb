-- Obnova prázdné databáze psx ze zálohy (cestu k souboru zálohy upravte)
USE master
GO
RESTORE DATABASE [psx] FROM DISK = N'C:\PS\BACKUPS\psx_prazdna.bak' WITH REPLACE
GO
USE [psx]
