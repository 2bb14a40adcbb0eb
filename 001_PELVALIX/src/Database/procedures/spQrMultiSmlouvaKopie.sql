-- params: @NovaSmlouvaID
-- Takes over the multi-QR codes of the client's previous contract into the contract @NovaSmlouvaID (frmSmlouva's "Převzít
-- multi-QR"): each QR code of the latest other contract of the same client that this one has no code of that name yet, with
-- those of its services (QR_UKON) that this contract has.
DECLARE @stara int, @qr int, @novy int
SET @stara = (SELECT TOP 1 R.ID FROM ROZHODNUTI R
  WHERE R.KLIENT = (SELECT N.KLIENT FROM ROZHODNUTI N WHERE N.ID = @NovaSmlouvaID) AND R.ID <> @NovaSmlouvaID
    AND EXISTS (SELECT Q.ID FROM QR Q WHERE Q.ROZHODNUTI = R.ID)
  ORDER BY R.DZAHAJENI DESC, R.ID DESC)
SELECT @qr = MIN(Q.ID) FROM QR Q WHERE Q.ROZHODNUTI = @stara
WHILE @qr IS NOT NULL
BEGIN
  IF NOT EXISTS (SELECT N.ID FROM QR N WHERE N.ROZHODNUTI = @NovaSmlouvaID AND N.NAZEV = (SELECT Q.NAZEV FROM QR Q WHERE Q.ID = @qr))
  BEGIN
    INSERT INTO QR (ROZHODNUTI, NAZEV) SELECT @NovaSmlouvaID, Q.NAZEV FROM QR Q WHERE Q.ID = @qr
    SET @novy = SCOPE_IDENTITY()
    INSERT INTO QR_UKON (QR, UKON, MINUT, PORADI)
    SELECT @novy, QU.UKON, QU.MINUT, QU.PORADI FROM QR_UKON QU
    WHERE QU.QR = @qr AND EXISTS (SELECT Y.ID FROM UKONY Y WHERE Y.ROZHODNUTI = @NovaSmlouvaID AND Y.UKON = QU.UKON)
  END
  SELECT @qr = MIN(Q.ID) FROM QR Q WHERE Q.ROZHODNUTI = @stara AND Q.ID > @qr
END
