-- params: @datumOd, @datumDo, @agenda, @jePravoKlient, @jePravoPracovnik, @okrsek, @jePravoKontrola, @jePravoAdmin, @uzivatel
-- The documents register (TypAgendy.Dokumenty): the documents stored from @datumOd through the day @datumDo (an empty bound
-- does not limit) with clients, workers, the sheltered housing book, records and events. @agenda 0 all, 1 clients,
-- 2 workers, 3 the book, 4 records, 5 events. Client (and book) documents need @jePravoKlient, worker documents
-- @jePravoPracovnik, record documents @jePravoKontrola; client and record documents are limited to the districts starting with
-- @okrsek; event documents are those of the events @uzivatel subscribes to (MSG_ODBER), or all for @jePravoAdmin.
-- The type is named from the file's extension.
SELECT D.ID AS ID, 'Klient' AS Agenda, K.PRAJM AS [Jméno], D.POPIS AS [Popis], D.SOUBOR AS [Název],
  CASE WHEN D.SOUBOR LIKE '%.docx' OR D.SOUBOR LIKE '%.doc' THEN 'Textový dokument Word'
    WHEN D.SOUBOR LIKE '%.rtf' THEN 'Textový dokument RTF' WHEN D.SOUBOR LIKE '%.odt' THEN 'Textový dokument OpenOffice'
    WHEN D.SOUBOR LIKE '%.txt' THEN 'Text' WHEN D.SOUBOR LIKE '%.xlsx' OR D.SOUBOR LIKE '%.xls' THEN 'Tabulka Excel'
    WHEN D.SOUBOR LIKE '%.ods' THEN 'Tabulka OpenOffice' WHEN D.SOUBOR LIKE '%.pdf' THEN 'Dokument PDF'
    WHEN D.SOUBOR LIKE '%.png' THEN 'Obrázek PNG' WHEN D.SOUBOR LIKE '%.jpg' OR D.SOUBOR LIKE '%.jpeg' THEN 'Obrázek JPG'
    WHEN D.SOUBOR LIKE '%.tif' OR D.SOUBOR LIKE '%.tiff' THEN 'Obrázek TIFF' WHEN D.SOUBOR LIKE '%.bmp' THEN 'Obrázek BMP'
    WHEN D.SOUBOR LIKE '%.htm' OR D.SOUBOR LIKE '%.html' THEN 'Webová stránka' WHEN D.SOUBOR LIKE '%.json' THEN 'Dokument JSON'
    WHEN D.SOUBOR LIKE '%.xml' THEN 'Dokument XML' WHEN D.SOUBOR LIKE '%.csv' THEN 'Text CSV' END AS [Typ],
  D.VELIKOST / 1024 AS [Velikost (kB)], D.VLOZENO AS [Datum vložení], CAST(NULL AS int) AS BARVA
FROM DOKUMENTYKLIENT D
  INNER JOIN KLIENT K ON K.ID = D.KLIENT
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
WHERE ISNULL(@agenda, 0) IN (0, 1) AND @jePravoKlient = 1 AND (ISNULL(@okrsek, '') = '' OR O.NAZEV LIKE @okrsek + '%')
  AND (@datumOd IS NULL OR D.VLOZENO >= @datumOd) AND (@datumDo IS NULL OR D.VLOZENO < DATEADD(day, 1, @datumDo))
UNION ALL
SELECT D.ID, 'Pracovník', P.PRAJM, D.POPIS, D.SOUBOR,
  CASE WHEN D.SOUBOR LIKE '%.docx' OR D.SOUBOR LIKE '%.doc' THEN 'Textový dokument Word'
    WHEN D.SOUBOR LIKE '%.rtf' THEN 'Textový dokument RTF' WHEN D.SOUBOR LIKE '%.odt' THEN 'Textový dokument OpenOffice'
    WHEN D.SOUBOR LIKE '%.txt' THEN 'Text' WHEN D.SOUBOR LIKE '%.xlsx' OR D.SOUBOR LIKE '%.xls' THEN 'Tabulka Excel'
    WHEN D.SOUBOR LIKE '%.ods' THEN 'Tabulka OpenOffice' WHEN D.SOUBOR LIKE '%.pdf' THEN 'Dokument PDF'
    WHEN D.SOUBOR LIKE '%.png' THEN 'Obrázek PNG' WHEN D.SOUBOR LIKE '%.jpg' OR D.SOUBOR LIKE '%.jpeg' THEN 'Obrázek JPG'
    WHEN D.SOUBOR LIKE '%.tif' OR D.SOUBOR LIKE '%.tiff' THEN 'Obrázek TIFF' WHEN D.SOUBOR LIKE '%.bmp' THEN 'Obrázek BMP'
    WHEN D.SOUBOR LIKE '%.htm' OR D.SOUBOR LIKE '%.html' THEN 'Webová stránka' WHEN D.SOUBOR LIKE '%.json' THEN 'Dokument JSON'
    WHEN D.SOUBOR LIKE '%.xml' THEN 'Dokument XML' WHEN D.SOUBOR LIKE '%.csv' THEN 'Text CSV' END,
  D.VELIKOST / 1024, D.VLOZENO, P.BARVA
FROM DOKUMENTYPRACOVNIK D
  INNER JOIN PRACOVNIK P ON P.ID = D.PRACOVNIK
WHERE ISNULL(@agenda, 0) IN (0, 2) AND @jePravoPracovnik = 1
  AND (@datumOd IS NULL OR D.VLOZENO >= @datumOd) AND (@datumDo IS NULL OR D.VLOZENO < DATEADD(day, 1, @datumDo))
UNION ALL
SELECT D.ID, 'Kniha DPS', B.PRAJM, D.POPIS, D.SOUBOR,
  CASE WHEN D.SOUBOR LIKE '%.docx' OR D.SOUBOR LIKE '%.doc' THEN 'Textový dokument Word'
    WHEN D.SOUBOR LIKE '%.rtf' THEN 'Textový dokument RTF' WHEN D.SOUBOR LIKE '%.odt' THEN 'Textový dokument OpenOffice'
    WHEN D.SOUBOR LIKE '%.txt' THEN 'Text' WHEN D.SOUBOR LIKE '%.xlsx' OR D.SOUBOR LIKE '%.xls' THEN 'Tabulka Excel'
    WHEN D.SOUBOR LIKE '%.ods' THEN 'Tabulka OpenOffice' WHEN D.SOUBOR LIKE '%.pdf' THEN 'Dokument PDF'
    WHEN D.SOUBOR LIKE '%.png' THEN 'Obrázek PNG' WHEN D.SOUBOR LIKE '%.jpg' OR D.SOUBOR LIKE '%.jpeg' THEN 'Obrázek JPG'
    WHEN D.SOUBOR LIKE '%.tif' OR D.SOUBOR LIKE '%.tiff' THEN 'Obrázek TIFF' WHEN D.SOUBOR LIKE '%.bmp' THEN 'Obrázek BMP'
    WHEN D.SOUBOR LIKE '%.htm' OR D.SOUBOR LIKE '%.html' THEN 'Webová stránka' WHEN D.SOUBOR LIKE '%.json' THEN 'Dokument JSON'
    WHEN D.SOUBOR LIKE '%.xml' THEN 'Dokument XML' WHEN D.SOUBOR LIKE '%.csv' THEN 'Text CSV' END,
  D.VELIKOST / 1024, D.VLOZENO, NULL
FROM DOKUMENTYKNIHADPS D
  INNER JOIN KNIHADPS B ON B.ID = D.KNIHADPS
WHERE ISNULL(@agenda, 0) IN (0, 3) AND @jePravoKlient = 1
  AND (@datumOd IS NULL OR D.VLOZENO >= @datumOd) AND (@datumDo IS NULL OR D.VLOZENO < DATEADD(day, 1, @datumDo))
UNION ALL
SELECT D.ID, 'Záznamy', K.PRAJM, D.POPIS, D.SOUBOR,
  CASE WHEN D.SOUBOR LIKE '%.docx' OR D.SOUBOR LIKE '%.doc' THEN 'Textový dokument Word'
    WHEN D.SOUBOR LIKE '%.rtf' THEN 'Textový dokument RTF' WHEN D.SOUBOR LIKE '%.odt' THEN 'Textový dokument OpenOffice'
    WHEN D.SOUBOR LIKE '%.txt' THEN 'Text' WHEN D.SOUBOR LIKE '%.xlsx' OR D.SOUBOR LIKE '%.xls' THEN 'Tabulka Excel'
    WHEN D.SOUBOR LIKE '%.ods' THEN 'Tabulka OpenOffice' WHEN D.SOUBOR LIKE '%.pdf' THEN 'Dokument PDF'
    WHEN D.SOUBOR LIKE '%.png' THEN 'Obrázek PNG' WHEN D.SOUBOR LIKE '%.jpg' OR D.SOUBOR LIKE '%.jpeg' THEN 'Obrázek JPG'
    WHEN D.SOUBOR LIKE '%.tif' OR D.SOUBOR LIKE '%.tiff' THEN 'Obrázek TIFF' WHEN D.SOUBOR LIKE '%.bmp' THEN 'Obrázek BMP'
    WHEN D.SOUBOR LIKE '%.htm' OR D.SOUBOR LIKE '%.html' THEN 'Webová stránka' WHEN D.SOUBOR LIKE '%.json' THEN 'Dokument JSON'
    WHEN D.SOUBOR LIKE '%.xml' THEN 'Dokument XML' WHEN D.SOUBOR LIKE '%.csv' THEN 'Text CSV' END,
  D.VELIKOST / 1024, D.VLOZENO, NULL
FROM DOKUMENTYKONTROLA D
  INNER JOIN KONTROLA KO ON KO.ID = D.KONTROLA
  LEFT JOIN KLIENT K ON K.ID = KO.KLIENT
  LEFT JOIN OKRSEK O ON O.ID = K.OKRSEK
WHERE ISNULL(@agenda, 0) IN (0, 4) AND @jePravoKontrola = 1 AND (ISNULL(@okrsek, '') = '' OR O.NAZEV LIKE @okrsek + '%')
  AND (@datumOd IS NULL OR D.VLOZENO >= @datumOd) AND (@datumDo IS NULL OR D.VLOZENO < DATEADD(day, 1, @datumDo))
UNION ALL
SELECT D.ID, 'Události', U.PREDMET, D.POPIS, D.SOUBOR,
  CASE WHEN D.SOUBOR LIKE '%.docx' OR D.SOUBOR LIKE '%.doc' THEN 'Textový dokument Word'
    WHEN D.SOUBOR LIKE '%.rtf' THEN 'Textový dokument RTF' WHEN D.SOUBOR LIKE '%.odt' THEN 'Textový dokument OpenOffice'
    WHEN D.SOUBOR LIKE '%.txt' THEN 'Text' WHEN D.SOUBOR LIKE '%.xlsx' OR D.SOUBOR LIKE '%.xls' THEN 'Tabulka Excel'
    WHEN D.SOUBOR LIKE '%.ods' THEN 'Tabulka OpenOffice' WHEN D.SOUBOR LIKE '%.pdf' THEN 'Dokument PDF'
    WHEN D.SOUBOR LIKE '%.png' THEN 'Obrázek PNG' WHEN D.SOUBOR LIKE '%.jpg' OR D.SOUBOR LIKE '%.jpeg' THEN 'Obrázek JPG'
    WHEN D.SOUBOR LIKE '%.tif' OR D.SOUBOR LIKE '%.tiff' THEN 'Obrázek TIFF' WHEN D.SOUBOR LIKE '%.bmp' THEN 'Obrázek BMP'
    WHEN D.SOUBOR LIKE '%.htm' OR D.SOUBOR LIKE '%.html' THEN 'Webová stránka' WHEN D.SOUBOR LIKE '%.json' THEN 'Dokument JSON'
    WHEN D.SOUBOR LIKE '%.xml' THEN 'Dokument XML' WHEN D.SOUBOR LIKE '%.csv' THEN 'Text CSV' END,
  D.VELIKOST / 1024, D.VLOZENO, NULL
FROM DOKUMENTYUDALOST D
  INNER JOIN MSG_UDALOST U ON U.ID = D.UDALOST
WHERE ISNULL(@agenda, 0) IN (0, 5) AND U.DELETED = 0
  AND (@jePravoAdmin = 1 OR EXISTS (SELECT M.ID FROM MSG_ODBER M WHERE M.UDALOST = U.ID AND M.UZIVATEL = @uzivatel AND M.DELETED = 0))
  AND (@datumOd IS NULL OR D.VLOZENO >= @datumOd) AND (@datumDo IS NULL OR D.VLOZENO < DATEADD(day, 1, @datumDo))
ORDER BY 8 DESC
