-- params: @uzivatel
-- The users register (TypAgendy.Uzivatele): every application user (OBEDY) with his rights as the register paints them
-- ('Zápis' granted, 'Nemá' not), his state ('POVOLEN' / 'ZAKÁZÁN'), desktop access ('Povolen' / 'Zakázán'), his last login and
-- the count of logins (LOG_LOGIN) and the worker linked to him. ID numbers the rows by name. @uzivatel (the current user) lists
-- nothing differently.
SELECT (SELECT COUNT(*) FROM OBEDY O2 WHERE O2.NAZEV <= O.NAZEV) AS ID,
  O.NAZEV AS ID_NAZEV,
  O.NAZEV AS [Uživatel],
  CASE WHEN O.ISENABLED = 1 THEN 'POVOLEN' ELSE 'ZAKÁZÁN' END AS [Stav],
  CASE WHEN O.spravce = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Správce],
  CASE WHEN O.pracovnici = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Pracovníci],
  CASE WHEN O.KLIENTI = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Klienti],
  CASE WHEN O.HR = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Lidské zdroje],
  CASE WHEN O.ukony = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Úkony],
  CASE WHEN O.UCTOVANI = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Účtování],
  CASE WHEN O.CTECKY = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Čtečky],
  CASE WHEN O.zamky = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Zámky Péče],
  CASE WHEN O.KLIENT_ZAMEK = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Zámky Klient],
  CASE WHEN O.SETRENI = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Šetření],
  CASE WHEN O.KONTROLY = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Záznamy],
  CASE WHEN O.KONTAKTY = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Kontakty],
  CASE WHEN O.STANDARDY = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Standardy],
  CASE WHEN O.SMLOUVY = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Smlouvy],
  CASE WHEN O.STIZNOSTI = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Stížnosti],
  CASE WHEN O.PLACHTA = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Plachta],
  CASE WHEN O.DOKUMENTY = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Dokumenty],
  O.OKRSEK AS [Okrsky],
  O.POKLADNA AS [Pokladny],
  CASE WHEN O.KONTROLA_ZAMEK = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Zámky Záznamů],
  CASE WHEN O.IPP_ZAMEK = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Zámky IPP],
  CASE WHEN O.ODPRAC_ZAMEK = 1 THEN 'Zápis' ELSE 'Nemá' END AS [Zámky docházky],
  CASE WHEN O.GDPR = 1 THEN 'Zápis' ELSE 'Nemá' END AS [GDPR],
  CASE WHEN O.DESKTOP = 1 THEN 'Povolen' ELSE 'Zakázán' END AS [Desktop],
  (SELECT MAX(L.DATUM_SERVER) FROM LOG_LOGIN L WHERE L.UZIVATEL = O.NAZEV) AS [Posl. přihlášení],
  (SELECT COUNT(*) FROM LOG_LOGIN L WHERE L.UZIVATEL = O.NAZEV) AS [Počet přihlášení],
  P.PRAJM AS [Svázaný pracovník]
FROM OBEDY O
  LEFT JOIN PRACOVNIK P ON P.ID = O.PRACOVNIK
ORDER BY O.NAZEV
