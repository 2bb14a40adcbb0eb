-- params: @qr, @oznacene, @minuty
-- Stores the services of the multi-QR @qr (frmQRUkony): the services (UKON IDs) of the comma-separated @oznacene with the
-- minutes of the comma-separated @minuty at the same places, in their order (QR_UKON.PORADI 1, 2, …), replace the QR code's.
DECLARE @ukony varchar(8000), @minut varchar(8000), @carka int, @carkaM int, @poradi int
DELETE FROM QR_UKON WHERE QR = @qr
SET @ukony = ISNULL(@oznacene, '')
SET @minut = ISNULL(@minuty, '')
SET @poradi = 0
WHILE LEN(@ukony) > 0
BEGIN
  SET @carka = CHARINDEX(',', @ukony)
  IF @carka = 0 SET @carka = LEN(@ukony) + 1
  SET @carkaM = CHARINDEX(',', @minut)
  IF @carkaM = 0 SET @carkaM = LEN(@minut) + 1
  SET @poradi = @poradi + 1
  INSERT INTO QR_UKON (QR, UKON, MINUT, PORADI)
  VALUES (@qr, CAST(LEFT(@ukony, @carka - 1) AS int), ISNULL(CAST(NULLIF(LEFT(@minut, @carkaM - 1), '') AS int), 0), @poradi)
  SET @ukony = SUBSTRING(@ukony, @carka + 1, 8000)
  SET @minut = SUBSTRING(@minut, @carkaM + 1, 8000)
END
