-- params: @qr, @smlouva
-- The services of the contract @smlouva (UKONY) as the multi-QR @qr's form (frmQRUkony) offers them: OZNACEN whether the QR
-- code carries the service (QR_UKON), with its minutes and order there, else the contract's minutes (UKONY.CAS) and the
-- order 99999 that puts it last.
SELECT Y.ID AS ID, CAST(CASE WHEN QU.ID IS NULL THEN 0 ELSE 1 END AS bit) AS OZNACEN, U.ID AS U_ID, U.NAZEV AS U_NAZEV, U.BARVA AS U_BARVA,
  ISNULL(QU.MINUT, CAST(Y.CAS AS int)) AS MINUT, ISNULL(QU.PORADI, 99999) AS PORADI
FROM UKONY Y INNER JOIN UKON U ON U.ID = Y.UKON LEFT JOIN QR_UKON QU ON QU.QR = @qr AND QU.UKON = Y.UKON
WHERE Y.ROZHODNUTI = @smlouva
