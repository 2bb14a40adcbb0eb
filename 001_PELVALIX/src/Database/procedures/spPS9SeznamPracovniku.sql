-- params: @status, @SKUPINA1, @SKUPINA2
-- The workers register (TypAgendy.Pracovnici). @status: 0 current workers (AKTUALNI), 1 former, 2 all; an empty group does not filter.
SELECT P.ID AS ID,
  P.PRAJM AS [Příjmení a jméno],
  P.OSCIS AS [Osobní číslo],
  P.ULICE AS [Ulice],
  P.PSC AS [PSČ],
  P.MESTO AS [Město],
  P.TELEFON AS [Telefon],
  P.IPPTELEFON AS [Telefon IPP],
  P.EMAIL AS [E-mail],
  P.OPCIS AS [Číslo OP],
  T.NAZEV AS [Obědy - pracoviště],
  T.BARVA AS TRASA_BARVA,
  P.CENAOBEDAVS AS [Oběd cena vš. dny],
  P.CENAOBEDANE AS [Oběd cena víkend],
  CASE WHEN P.AKTUALNI = 1 THEN 'aktuální' ELSE 'bývalý' END AS [Status],
  P.SKUPINA1 AS [Skupina 1],
  P.SKUPINA2 AS [Skupina 2],
  P.POJISTOVNA AS [Pojišťovna],
  P.NAROZENDNE AS [Datum narození],
  P.NAROZENV AS [Místo narození],
  DATEDIFF(year, P.NAROZENDNE, GETDATE()) AS [Věk],
  P.VYKAZ_MPSV AS VYKAZ_MPSV,
  P.ANONYM AS ANONYM,
  P.PSEUDO AS PSEUDO,
  P.BARVA AS [Barva]
FROM PRACOVNIK P
  LEFT JOIN TRASY T ON T.ID = P.PRACOVISTE
WHERE (ISNULL(@status, 2) = 2 OR (@status = 0 AND P.AKTUALNI = 1) OR (@status = 1 AND P.AKTUALNI = 0))
  AND (ISNULL(@SKUPINA1, '') = '' OR P.SKUPINA1 = @SKUPINA1)
  AND (ISNULL(@SKUPINA2, '') = '' OR P.SKUPINA2 = @SKUPINA2)
ORDER BY P.PRIJMENI, P.JMENO
