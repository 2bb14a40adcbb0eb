-- params:
-- returns: int
-- A checksum of the QR scans (CTECKADATA of the QR service, CTECKA 999999 and above) that changes when one is added, changed
-- or removed: the QR dispatcher (frmDispecerQR) reloads when it differs from spQrDispecer's CHECK_SUM.
(SELECT COUNT(*) + ISNULL(SUM(D.ID), 0) + ISNULL(SUM(DATEPART(second, D.BC_TIMESTAMP)), 0) FROM CTECKADATA D WHERE D.CTECKA >= 999999)
