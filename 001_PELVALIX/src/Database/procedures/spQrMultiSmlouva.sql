-- params: @smlouva
-- The contract's multi-QR codes (frmSmlouva's QR tab): each QR code of the contract @smlouva with the count of its services.
SELECT Q.ID AS ID, Q.NAZEV AS [Název], (SELECT COUNT(*) FROM QR_UKON QU WHERE QU.QR = Q.ID) AS [Úkonů]
FROM QR Q
WHERE Q.ROZHODNUTI = @smlouva
ORDER BY Q.NAZEV
