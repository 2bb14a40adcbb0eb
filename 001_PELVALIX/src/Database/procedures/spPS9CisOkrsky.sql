-- params:
-- The districts register (TypAgendy.Okrsky): every district (OKRSEK) with its range of client numbers, its worker and deputy
-- (PRACOVNIK) and their colours, the count of its clients (KLIENT.OKRSEK) and of those with a valid contract.
SELECT O.ID AS ID,
  O.CISLO AS [Číslo],
  O.NAZEV AS [Název],
  O.POZNAMKA AS [Poznámka],
  O.OSCISOD AS [Osobní čísla od],
  O.OSCISDO AS [Osobní čísla do],
  P.PRAJM AS [Pracovník],
  Z.PRAJM AS [Zástupce],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.OKRSEK = O.ID) AS [Klientů],
  (SELECT COUNT(*) FROM KLIENT K WHERE K.OKRSEK = O.ID AND EXISTS (SELECT A.ID FROM vwIntervalAktivni A WHERE A.KLIENT = K.ID)) AS [Aktuální klienti],
  O.BARVA AS [Barva],
  P.BARVA AS PRACOVNIK_BARVA,
  Z.BARVA AS ZASTUPCE_BARVA
FROM OKRSEK O
  LEFT JOIN PRACOVNIK P ON P.ID = O.PRACOVNIK
  LEFT JOIN PRACOVNIK Z ON Z.ID = O.ZASTUPCE
ORDER BY O.CISLO
