-- params: @Version
INSERT INTO VersionTracking4 (Verze, Datum) VALUES (@Version, GETDATE())
