-- params: @Stara, @Nova
-- Bulk change of the key worker (frmHZKlicoveho): the worker @Nova becomes the key worker (KLIENT.klicovy) of the clients
-- whose key worker was @Stara.
UPDATE KLIENT SET klicovy = @Nova WHERE klicovy = @Stara
