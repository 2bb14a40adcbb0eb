-- params: @Stara, @Nova
-- Bulk change of the carer (frmHZPecovatelky): the worker @Nova takes over from @Stara as the clients' carer
-- (KLIENT.PECOVATELKA) and as the default carer of the contracts' services (UKONY.VYCHOZI_PECOVATELKA).
UPDATE KLIENT SET PECOVATELKA = @Nova WHERE PECOVATELKA = @Stara
UPDATE UKONY SET VYCHOZI_PECOVATELKA = @Nova WHERE VYCHOZI_PECOVATELKA = @Stara
