-- params:
-- The clients the barcode readers' scans name (clsCteckaCache; a scan 'psx|K<client ID>|U<service ID>' is resolved by the
-- ID): ID, name, address (street, town) and ROZHODNUTI, which frmPeePatch reads as an interrupted client when not 0: 1 when
-- the client has no contract valid now (dbo.fnAktualniSmlouva), else 0.
SELECT K.ID AS ID, K.PRAJM AS PRAJM,
  LTRIM(RTRIM(ISNULL(K.ULICE, '') + CASE WHEN ISNULL(K.ULICE, '') <> '' AND ISNULL(K.MESTO, '') <> '' THEN ', ' ELSE '' END + ISNULL(K.MESTO, ''))) AS ADRESA,
  CASE WHEN dbo.fnAktualniSmlouva(K.ID) IS NULL THEN 1 ELSE 0 END AS ROZHODNUTI
FROM KLIENT K
ORDER BY K.PRIJMENI, K.JMENO
