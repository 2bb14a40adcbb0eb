-- params:
-- Names the worker of each unprocessed reader scan (CTECKADATA.BC_STRID, which the loader fills with the reader's own ID):
-- the worker of the reader's latest pairing (CTECKAPAROVANI) made by then, when it was a fixed one (NATVRDO); else (paired
-- "by code") the worker of the reader's latest pairing code scanned by then ('psx|P|<worker ID>'); '0' when neither names
-- one. frmPeePatch and the dashboard's reader tile run it before they read the scans.
UPDATE CTECKADATA SET BC_STRID = CAST(ISNULL(
    (SELECT TOP 1 CASE WHEN P.NATVRDO = 1 THEN P.PRACOVNIK END FROM CTECKAPAROVANI P
     WHERE P.CTECKA = CTECKADATA.CTECKA AND P.DATUM <= CTECKADATA.BC_TIMESTAMP ORDER BY P.DATUM DESC, P.ID DESC),
    ISNULL((SELECT TOP 1 CAST(SUBSTRING(C.BC_BARDATA, CHARINDEX('|P|', C.BC_BARDATA) + 3, 20) AS int) FROM CTECKADATA C
      WHERE C.CTECKA = CTECKADATA.CTECKA AND C.ID <= CTECKADATA.ID AND C.BC_BARDATA LIKE '%|P|%' AND C.BC_BARDATA NOT LIKE '%UNIV%'
      ORDER BY C.ID DESC), 0)) AS varchar(128))
WHERE ZPRACOVANO = 0
