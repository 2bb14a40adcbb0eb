-- params: @PracovnikID
-- The worker card's career tab (frmPracovnik): the worker's career records (KARIERA), newest first, with the function
-- (FUNKCE), the workplace (PRACOVISTE), the dates and the form of employment (KARIERA.FORMA, else the form's name of
-- vwPracovniFormy by FORMA_ZENTETRO).
SELECT K.ID AS ID, F.NAZEV AS [Funkce], P.NAZEV AS [Pracoviště], K.DATUMOD AS [Datum od], K.DATUMDO AS [Datum do],
  CAST(ISNULL(NULLIF(K.FORMA, ''), (SELECT PF.FORMA FROM vwPracovniFormy PF WHERE PF.ID = K.FORMA_ZENTETRO)) AS nvarchar(30)) AS [Forma]
FROM KARIERA K
  LEFT JOIN FUNKCE F ON F.ID = K.FUNKCE
  LEFT JOIN PRACOVISTE P ON P.ID = K.PRACOVISTE
WHERE K.PRACOVNIK = @PracovnikID
ORDER BY K.DATUMOD DESC, K.ID DESC
