-- params:
-- The readers by the last download of their data (rptCteckyStazeni): the reader's number, when it was last connected
-- (CTECKA.PosledniPripojeni; else its latest scan) and its worker, the one named by its latest scan (CTECKADATA.BC_STRID,
-- see spCteckyPracovnici) or else by its latest pairing; the longest undownloaded first.
SELECT C.DeviceID AS deviceID,
  ISNULL(C.PosledniPripojeni, (SELECT MAX(D.BC_TIMESTAMP) FROM CTECKADATA D WHERE D.CTECKA = C.ID)) AS datum,
  (SELECT PR.PRAJM FROM PRACOVNIK PR WHERE PR.ID = ISNULL(
    (SELECT TOP 1 CAST(D.BC_STRID AS int) FROM CTECKADATA D WHERE D.CTECKA = C.ID AND ISNUMERIC(D.BC_STRID) = 1 AND D.BC_STRID <> '0' ORDER BY D.ID DESC),
    (SELECT TOP 1 P.PRACOVNIK FROM CTECKAPAROVANI P WHERE P.CTECKA = C.ID ORDER BY P.DATUM DESC, P.ID DESC))) AS pracovnik
FROM CTECKA C
ORDER BY 2
