-- Rows the program expects in a new database psx, after schema.sql.
-- Version stamp: the program version 5.213 (Verze1000 = 5213, the last upgrade resource), so
-- PovysVerziDatabaze finds the database current and runs no upgrade step.
INSERT INTO VersionTracking4 (Verze, Datum) VALUES (5213, GETDATE())
GO
-- The first application user: the login "Pecovatelska sluzba" with every right.
INSERT INTO OBEDY (NAZEV, vlastnik, spravce, pracovnici, ukony, zamky, SETRENI, KONTROLY, KONTAKTY, STANDARDY, SMLOUVY, OKRSEK, POKLADNA,
  STIZNOSTI, DATA, GDPR, PLACHTA, DOKUMENTY, ISENABLED, PRACOVNIK, HR, KONTROLA_ZAMEK, ODPRAC_ZAMEK, QR_POLOHA, DESKTOP, WEB, KLIENTI,
  UCTOVANI, CTECKY, KLIENT_ZAMEK, IPP_ZAMEK)
VALUES ('Pecovatelska sluzba', NULL, 1, 1, 1, 1, 1, 1, 1, 1, 1, NULL, NULL,
  1, NULL, 1, 1, 1, 1, NULL, 1, 1, 1, 1, 1, 1, 1,
  1, 1, 1, 1)
GO
-- Regions (KRAJE.ID = Tag of the region menu items of frmStart).
INSERT INTO KRAJE (ZKRATKA, NAZEV, KRAJSKEMESTO) VALUES ('A', 'Hlavní město Praha', 'Praha')
INSERT INTO KRAJE (ZKRATKA, NAZEV, KRAJSKEMESTO) VALUES ('S', 'Středočeský', 'Praha')
INSERT INTO KRAJE (ZKRATKA, NAZEV, KRAJSKEMESTO) VALUES ('C', 'Jihočeský', 'České Budějovice')
INSERT INTO KRAJE (ZKRATKA, NAZEV, KRAJSKEMESTO) VALUES ('P', 'Plzeňský', 'Plzeň')
INSERT INTO KRAJE (ZKRATKA, NAZEV, KRAJSKEMESTO) VALUES ('K', 'Karlovarský', 'Karlovy Vary')
INSERT INTO KRAJE (ZKRATKA, NAZEV, KRAJSKEMESTO) VALUES ('U', 'Ústecký', 'Ústí nad Labem')
INSERT INTO KRAJE (ZKRATKA, NAZEV, KRAJSKEMESTO) VALUES ('L', 'Liberecký', 'Liberec')
INSERT INTO KRAJE (ZKRATKA, NAZEV, KRAJSKEMESTO) VALUES ('H', 'Královéhradecký', 'Hradec Králové')
INSERT INTO KRAJE (ZKRATKA, NAZEV, KRAJSKEMESTO) VALUES ('E', 'Pardubický', 'Pardubice')
INSERT INTO KRAJE (ZKRATKA, NAZEV, KRAJSKEMESTO) VALUES ('M', 'Olomoucký', 'Olomouc')
INSERT INTO KRAJE (ZKRATKA, NAZEV, KRAJSKEMESTO) VALUES ('T', 'Moravskoslezský', 'Ostrava')
INSERT INTO KRAJE (ZKRATKA, NAZEV, KRAJSKEMESTO) VALUES ('B', 'Jihomoravský', 'Brno')
INSERT INTO KRAJE (ZKRATKA, NAZEV, KRAJSKEMESTO) VALUES ('Z', 'Zlínský', 'Zlín')
INSERT INTO KRAJE (ZKRATKA, NAZEV, KRAJSKEMESTO) VALUES ('J', 'Vysočina', 'Jihlava')
GO
-- The provider's configuration (KONFIGURACE, read by LoadDBConfig) as upgrade steps 4226, 4227 and 4229 leave it, which the version
-- stamp skips: the receipt and invoice signature captions and empty payment-slip texts; every other setting keeps its default.
INSERT INTO KONFIGURACE (DATA) VALUES ('<clsKonfigurace><StvrzenkaTextVlevo /><StvrzenkaTextVpravo>Přijal:</StvrzenkaTextVpravo><FakturaTextVlevo>Vystavil:</FakturaTextVlevo><FakturaTextVpravo>Razítko:</FakturaTextVpravo><SlozenkaUcelPlatby /><SlozenkaZpravaProPrijemce /></clsKonfigurace>')
GO
-- Kinds of social service (OK-Poskytovatel): the program's own code list modOKPoskytovatel.DruhSocialniSluzbyEnum
-- (ID = the code that the MPSV menus and exports select by, e.g. 4 care service, 8 respite care), with the paragraph
-- of the social services act. The provider is a care service (4) with its region, so frmKraje does not open; its
-- identifier and address are the user's to set (Nastavení › OK Poskytovatel).
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (1, 'Odborné sociální poradenství', 37)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (3, 'Osobní asistence', 39)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (4, 'Pečovatelská služba', 40)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (5, 'Tísňová péče', 41)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (6, 'Průvodcovské a předčitatelské služby', 42)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (7, 'Podpora samostatného bydlení', 43)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (8, 'Odlehčovací služby', 44)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (9, 'Centra denních služeb', 45)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (10, 'Denní stacionáře', 46)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (11, 'Týdenní stacionáře', 47)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (12, 'Domovy pro osoby se zdravotním postižením', 48)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (13, 'Domovy pro seniory', 49)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (14, 'Domovy se zvláštním režimem', 50)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (15, 'Chráněné bydlení', 51)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (16, 'Sociální služby poskytované ve zdravotnických zařízeních ústavní péče', 52)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (17, 'Raná péče', 54)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (18, 'Telefonická krizová pomoc', 55)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (19, 'Tlumočnické služby', 56)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (20, 'Azylové domy', 57)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (21, 'Domy na půl cesty', 58)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (22, 'Kontaktní centra', 59)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (23, 'Krizová pomoc', 60)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (24, 'Nízkoprahová denní centra', 61)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (25, 'Nízkoprahová zařízení pro děti a mládež', 62)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (26, 'Noclehárny', 63)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (27, 'Služby následné péče', 64)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (28, 'Sociálně aktivizační služby pro rodiny s dětmi', 65)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (29, 'Sociálně aktivizační služby pro seniory a osoby se zdravotním postižením', 66)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (30, 'Sociálně terapeutické dílny', 67)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (31, 'Terapeutické komunity', 68)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (32, 'Terénní programy', 69)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (33, 'Sociální rehabilitace', 70)
INSERT INTO OKPSLUZBY (ID, NAZEV, PARAGRAF) VALUES (34, 'Intervenční centra', 60)
INSERT INTO ZENTETRO (ICO, IDENTIFIKATORSLUZBY, OKPSLUZBA, ULICE, MESTO, PSC, LAT, LNG, ADRESA_VALID)
VALUES (NULL, NULL, 4, 'Náměstí 1', 'Praha', '11000', NULL, NULL, 0)
INSERT INTO PUSOBNOST (ZENTETRO, KRAJ, LICENCE) VALUES (1, 1, NULL)
GO
-- District (a new client needs one: its client numbers run from OSCISOD to OSCISDO).
INSERT INTO OKRSEK (CISLO, NAZEV, POZNAMKA, PRACOVNIK, ZASTUPCE, OSCISOD, OSCISDO, BARVA) VALUES (1, 'Okrsek 1', NULL, NULL, NULL, 1, 9999, NULL)
GO
-- The contract template (frmNovyKlient2 gives a new client the first one; CISLO counts the contracts).
INSERT INTO RSABLONA (CISLO, CJEDNACI, EMAIL, FAX, FILENAME, HLAVICKA1, HLAVICKA2, HLAVICKA3, HLAVICKA4, NAZEV, ODVOLANI, PathToLogo, PODPIS1,
  SPISOVAZN, TEL, TISKNOUTDATUMPREVZETI, UPOZORNENI, V, VYRIZUJE, VYRIZUJE2, podpis2)
VALUES (1, NULL, NULL, NULL, NULL, 'Pečovatelská služba', 'Náměstí 1', '110 00 Praha', NULL, 'Smlouva o poskytnutí pečovatelské služby', NULL, NULL, NULL,
  NULL, NULL, 0, NULL, 'Praze', NULL, NULL, NULL)
GO
-- Lookups read by NatahniCiselniky and the client and worker forms.
INSERT INTO TYPKONTAKTU (ID, NAZEV) VALUES (1, 'Rodina')
INSERT INTO TYPKONTAKTU (ID, NAZEV) VALUES (2, 'Soused')
INSERT INTO TYPKONTAKTU (ID, NAZEV) VALUES (3, 'Jiný')
INSERT INTO PRIBUZNY (NAZEV) VALUES ('syn')
INSERT INTO PRIBUZNY (NAZEV) VALUES ('dcera')
INSERT INTO PRIBUZNY (NAZEV) VALUES ('manžel')
INSERT INTO PRIBUZNY (NAZEV) VALUES ('manželka')
INSERT INTO PRIBUZNY (NAZEV) VALUES ('jiný')
INSERT INTO CISOBEDA (ZKRATKA, NAZEV, CENAOBEDA, CENAOBEDAP, CENAOBEDAC) VALUES ('OB', 'Oběd', 90, 90, 110)
INSERT INTO skupinaukonu (NAZEV) VALUES ('Základní')
INSERT INTO skupinaukonu (NAZEV) VALUES ('Fakultativní')
INSERT INTO UKONCENI (NAZEV) VALUES ('Úmrtí')
INSERT INTO UKONCENI (NAZEV) VALUES ('Na vlastní žádost')
INSERT INTO UKONCENI (NAZEV) VALUES ('Přestěhování')
INSERT INTO DIETA (NAZEV) VALUES ('Racionální')
INSERT INTO DIETA (NAZEV) VALUES ('Diabetická')
INSERT INTO DIETA (NAZEV) VALUES ('Šetřící')
INSERT INTO POHYBLIVOST (NAZEV) VALUES ('Chodící')
INSERT INTO POHYBLIVOST (NAZEV) VALUES ('Částečně pohyblivý')
INSERT INTO POHYBLIVOST (NAZEV) VALUES ('Ležící')
INSERT INTO TYPBYTU (NAZEV) VALUES ('Byt')
INSERT INTO TYPBYTU (NAZEV) VALUES ('Rodinný dům')
INSERT INTO TYPBYTU (NAZEV) VALUES ('Byt v DPS')
INSERT INTO VELBYTU (NAZEV) VALUES ('1+kk')
INSERT INTO VELBYTU (NAZEV) VALUES ('1+1')
INSERT INTO VELBYTU (NAZEV) VALUES ('2+1')
INSERT INTO VELBYTU (NAZEV) VALUES ('3+1')
INSERT INTO PLACENI (PLACENI) VALUES ('Hotově')
INSERT INTO PLACENI (PLACENI) VALUES ('Převodem')
INSERT INTO PLACENI (PLACENI) VALUES ('SIPO')
INSERT INTO OKPCILOVA (NAZEV, NABIZET, VYCHOZI) VALUES ('Senioři', 1, 1)
INSERT INTO OKPCILOVA (NAZEV, NABIZET, VYCHOZI) VALUES ('Osoby se zdravotním postižením', 1, 0)
INSERT INTO OKPCILOVA (NAZEV, NABIZET, VYCHOZI) VALUES ('Osoby s chronickým onemocněním', 1, 0)
-- The subsistence minima (životní minimum) for food by age band (DOLNI to HORNI years, the last band open) and for the household by
-- number of persons (5 stands for five and more): the registers ZivMinVyziva and ZivMinDomacnost only change amounts, add no rows.
INSERT INTO ZMVYZIVA (CASTKA, DOLNI, HORNI) VALUES (1600, 0, 6)
INSERT INTO ZMVYZIVA (CASTKA, DOLNI, HORNI) VALUES (1780, 6, 10)
INSERT INTO ZMVYZIVA (CASTKA, DOLNI, HORNI) VALUES (2110, 10, 15)
INSERT INTO ZMVYZIVA (CASTKA, DOLNI, HORNI) VALUES (2320, 15, 26)
INSERT INTO ZMVYZIVA (CASTKA, DOLNI, HORNI) VALUES (2160, 26, NULL)
INSERT INTO ZMDOMACNOST (CASTKA, POCET) VALUES (2060, 1)
INSERT INTO ZMDOMACNOST (CASTKA, POCET) VALUES (2680, 2)
INSERT INTO ZMDOMACNOST (CASTKA, POCET) VALUES (3330, 3)
INSERT INTO ZMDOMACNOST (CASTKA, POCET) VALUES (3330, 4)
INSERT INTO ZMDOMACNOST (CASTKA, POCET) VALUES (3670, 5)
GO
-- A few services of the service register (UKON).
INSERT INTO UKON (BEZNACENA, CENAOBEDA, CISLO, JEDNOTKA, LIMITCENA, NAZEV, OBEDOVY, POUZELENKA, ROZVOZSOLO, ZKRATKA, JEDNOTKA_NA_STVRZENCE, CAS,
  SLEVADVOJICIKC, OBED_NA_STVRZENCE, FAKULTATIVNI, SKUPINAUKONU, DOTACE, BARVA, VYHLASKOVA_KATEGORIE, FORMA, PRINT_BARCODE,
  VYCHOZIPOCET, OKPFAKULTATIVNI, ZAHAJENI, UKONCENI, aktualni, SKUPINA1, SKUPINA2)
VALUES (135, NULL, 1, 'hod', 135, 'Pomoc při osobní hygieně', 0, 0, 0, 'HYG', 'hod', 60,
  0, '', 0, 1, NULL, NULL, NULL, 1, 0,
  1, NULL, 0, 0, 1, NULL, NULL)
INSERT INTO UKON (BEZNACENA, CENAOBEDA, CISLO, JEDNOTKA, LIMITCENA, NAZEV, OBEDOVY, POUZELENKA, ROZVOZSOLO, ZKRATKA, JEDNOTKA_NA_STVRZENCE, CAS,
  SLEVADVOJICIKC, OBED_NA_STVRZENCE, FAKULTATIVNI, SKUPINAUKONU, DOTACE, BARVA, VYHLASKOVA_KATEGORIE, FORMA, PRINT_BARCODE,
  VYCHOZIPOCET, OKPFAKULTATIVNI, ZAHAJENI, UKONCENI, aktualni, SKUPINA1, SKUPINA2)
VALUES (35, 90, 2, 'úkon', 35, 'Dovoz nebo donáška jídla', 1, 0, 0, 'DOV', 'úkon', 10,
  0, 'Oběd', 0, 1, NULL, NULL, NULL, 1, 0,
  1, NULL, 0, 0, 1, NULL, NULL)
INSERT INTO UKON (BEZNACENA, CENAOBEDA, CISLO, JEDNOTKA, LIMITCENA, NAZEV, OBEDOVY, POUZELENKA, ROZVOZSOLO, ZKRATKA, JEDNOTKA_NA_STVRZENCE, CAS,
  SLEVADVOJICIKC, OBED_NA_STVRZENCE, FAKULTATIVNI, SKUPINAUKONU, DOTACE, BARVA, VYHLASKOVA_KATEGORIE, FORMA, PRINT_BARCODE,
  VYCHOZIPOCET, OKPFAKULTATIVNI, ZAHAJENI, UKONCENI, aktualni, SKUPINA1, SKUPINA2)
VALUES (135, NULL, 3, 'hod', 135, 'Nákup a pochůzky', 0, 0, 0, 'NAK', 'hod', 60,
  0, '', 0, 1, NULL, NULL, NULL, 1, 0,
  1, NULL, 0, 0, 1, NULL, NULL)
GO
-- First names and their gender (JMENA): a new client's MUZ is taken from here by name (KLIENT.ZkusPohlavi).
INSERT INTO JMENA (JMENO, MUZ) VALUES ('Jan', 1), ('Josef', 1), ('Jiří', 1), ('Petr', 1), ('Pavel', 1), ('Jaroslav', 1), ('Miroslav', 1), ('Martin', 1), ('Tomáš', 1), ('František', 1), ('Zdeněk', 1), ('Václav', 1), ('Karel', 1), ('Milan', 1), ('Vladimír', 1), ('Ladislav', 1), ('Stanislav', 1), ('Antonín', 1), ('Jaromír', 1), ('Oldřich', 1)
INSERT INTO JMENA (JMENO, MUZ) VALUES ('Marie', 0), ('Jana', 0), ('Eva', 0), ('Anna', 0), ('Hana', 0), ('Věra', 0), ('Alena', 0), ('Jaroslava', 0), ('Ludmila', 0), ('Helena', 0), ('Lenka', 0), ('Zdeňka', 0), ('Jiřina', 0), ('Milada', 0), ('Vlasta', 0), ('Božena', 0), ('Libuše', 0), ('Zdenka', 0), ('Dagmar', 0), ('Olga', 0)
GO
-- Kinds of lock (TYPYZAMKU, offered by the lock forms; frmKalendar2.IsLocked): 0 locks all care, 1 only meal services,
-- 2 only the other services.
INSERT INTO TYPYZAMKU (ID, NAZEV) VALUES (0, 'Všechny úkony')
INSERT INTO TYPYZAMKU (ID, NAZEV) VALUES (1, 'Obědové úkony')
INSERT INTO TYPYZAMKU (ID, NAZEV) VALUES (2, 'Ostatní úkony')
GO
-- The activities of the social services decree (VYHLASKOVA_KATEGORIE, offered by the service form frmUkon): the MPSV
-- statistics count a client's care by the category of its service (see functions/fnMPSVPece.sql).
INSERT INTO VYHLASKOVA_KATEGORIE (ID, NAZEV) VALUES (1, 'Pomoc při zvládání běžných úkonů péče o vlastní osobu')
INSERT INTO VYHLASKOVA_KATEGORIE (ID, NAZEV) VALUES (2, 'Pomoc při osobní hygieně nebo poskytnutí podmínek pro osobní hygienu')
INSERT INTO VYHLASKOVA_KATEGORIE (ID, NAZEV) VALUES (3, 'Poskytnutí stravy nebo pomoc při zajištění stravy')
INSERT INTO VYHLASKOVA_KATEGORIE (ID, NAZEV) VALUES (4, 'Pomoc při zajištění chodu domácnosti')
INSERT INTO VYHLASKOVA_KATEGORIE (ID, NAZEV) VALUES (5, 'Praní a žehlení prádla, drobné opravy')
INSERT INTO VYHLASKOVA_KATEGORIE (ID, NAZEV) VALUES (6, 'Velký nákup')
INSERT INTO VYHLASKOVA_KATEGORIE (ID, NAZEV) VALUES (7, 'Zprostředkování kontaktu se společenským prostředím')
INSERT INTO VYHLASKOVA_KATEGORIE (ID, NAZEV) VALUES (8, 'Výchovné, vzdělávací a aktivizační činnosti')
INSERT INTO VYHLASKOVA_KATEGORIE (ID, NAZEV) VALUES (9, 'Pomoc při uplatňování práv, oprávněných zájmů a při obstarávání osobních záležitostí')
INSERT INTO VYHLASKOVA_KATEGORIE (ID, NAZEV) VALUES (10, 'Sociálně terapeutické činnosti')
INSERT INTO VYHLASKOVA_KATEGORIE (ID, NAZEV) VALUES (11, 'Zajištění nepřetržité hlasové a elektronické komunikace')
INSERT INTO VYHLASKOVA_KATEGORIE (ID, NAZEV) VALUES (12, 'Pomoc při zajištění okamžité pomoci při krizové situaci')
-- The activities of the self-sufficiency tests (TEST_CINNOST; frmTestSobestacnost offers each activity's ratings by PORADI):
-- Barthel's test of basic activities of daily living (ADL, 0–100 points) and the test of instrumental activities (IADL, 0–80).
INSERT INTO TEST_CINNOST (TYP, PORADI, CINNOST, PROVEDENI, BODY) VALUES
  ('ADL', 1, 'Najedení, napití', 'samostatně bez pomoci', 10), ('ADL', 1, 'Najedení, napití', 's pomocí', 5), ('ADL', 1, 'Najedení, napití', 'neprovede', 0),
  ('ADL', 2, 'Oblékání', 'samostatně bez pomoci', 10), ('ADL', 2, 'Oblékání', 's pomocí', 5), ('ADL', 2, 'Oblékání', 'neprovede', 0),
  ('ADL', 3, 'Koupání', 'samostatně nebo s pomocí', 5), ('ADL', 3, 'Koupání', 'neprovede', 0),
  ('ADL', 4, 'Osobní hygiena', 'samostatně nebo s pomocí', 5), ('ADL', 4, 'Osobní hygiena', 'neprovede', 0),
  ('ADL', 5, 'Kontinence moči', 'plně kontinentní', 10), ('ADL', 5, 'Kontinence moči', 'občas inkontinentní', 5), ('ADL', 5, 'Kontinence moči', 'trvale inkontinentní', 0),
  ('ADL', 6, 'Kontinence stolice', 'plně kontinentní', 10), ('ADL', 6, 'Kontinence stolice', 'občas inkontinentní', 5), ('ADL', 6, 'Kontinence stolice', 'trvale inkontinentní', 0),
  ('ADL', 7, 'Použití WC', 'samostatně bez pomoci', 10), ('ADL', 7, 'Použití WC', 's pomocí', 5), ('ADL', 7, 'Použití WC', 'neprovede', 0),
  ('ADL', 8, 'Přesun lůžko-židle', 'samostatně bez pomoci', 15), ('ADL', 8, 'Přesun lůžko-židle', 's malou pomocí', 10),
  ('ADL', 8, 'Přesun lůžko-židle', 'vydrží sedět', 5), ('ADL', 8, 'Přesun lůžko-židle', 'neprovede', 0),
  ('ADL', 9, 'Chůze po rovině', 'samostatně nad 50 m', 15), ('ADL', 9, 'Chůze po rovině', 's pomocí 50 m', 10),
  ('ADL', 9, 'Chůze po rovině', 'na vozíku 50 m', 5), ('ADL', 9, 'Chůze po rovině', 'neprovede', 0),
  ('ADL', 10, 'Chůze po schodech', 'samostatně bez pomoci', 10), ('ADL', 10, 'Chůze po schodech', 's pomocí', 5), ('ADL', 10, 'Chůze po schodech', 'neprovede', 0)
INSERT INTO TEST_CINNOST (TYP, PORADI, CINNOST, PROVEDENI, BODY) VALUES
  ('IADL', 1, 'Telefonování', 'samostatně', 10), ('IADL', 1, 'Telefonování', 's pomocí', 5), ('IADL', 1, 'Telefonování', 'neprovede', 0),
  ('IADL', 2, 'Nakupování', 'samostatně', 10), ('IADL', 2, 'Nakupování', 's pomocí', 5), ('IADL', 2, 'Nakupování', 'neprovede', 0),
  ('IADL', 3, 'Příprava jídla', 'samostatně', 10), ('IADL', 3, 'Příprava jídla', 's pomocí', 5), ('IADL', 3, 'Příprava jídla', 'neprovede', 0),
  ('IADL', 4, 'Domácí práce', 'samostatně', 10), ('IADL', 4, 'Domácí práce', 's pomocí', 5), ('IADL', 4, 'Domácí práce', 'neprovede', 0),
  ('IADL', 5, 'Praní prádla', 'samostatně', 10), ('IADL', 5, 'Praní prádla', 's pomocí', 5), ('IADL', 5, 'Praní prádla', 'neprovede', 0),
  ('IADL', 6, 'Doprava', 'samostatně', 10), ('IADL', 6, 'Doprava', 's pomocí', 5), ('IADL', 6, 'Doprava', 'neprovede', 0),
  ('IADL', 7, 'Užívání léků', 'samostatně ve správných dávkách', 10), ('IADL', 7, 'Užívání léků', 's pomocí', 5), ('IADL', 7, 'Užívání léků', 'neprovede', 0),
  ('IADL', 8, 'Hospodaření s penězi', 'samostatně', 10), ('IADL', 8, 'Hospodaření s penězi', 's pomocí', 5), ('IADL', 8, 'Hospodaření s penězi', 'neprovede', 0)
GO
-- The areas of the social service cards (KSSOBLAST, themes KSSTEMA) of Pečovatelská služba (OKPSLUZBY 4): the basic activities
-- the law names for the service, with their standard needs and detailed needs (KSSPOTREBA, KSSPOTREBADETAIL; a card's custom
-- needs are added in frmKSSPotreba). The Karty sociálních služeb agenda opens only for a service that has areas.
INSERT INTO KSSOBLAST (ID, OKPSLUZBA, NAZEV, VYSLEDNA_KOMPETENCE, PORADI) VALUES
  (1, 4, 'Pomoc při zvládání běžných úkonů péče o vlastní osobu', 'Uživatel zvládá péči o vlastní osobu s podporou, kterou potřebuje.', 1),
  (2, 4, 'Pomoc při osobní hygieně nebo poskytnutí podmínek pro osobní hygienu', 'Uživatel dodržuje osobní hygienu s podporou, kterou potřebuje.', 2),
  (3, 4, 'Poskytnutí stravy nebo pomoc při zajištění stravy', 'Uživatel má zajištěnou stravu odpovídající jeho potřebám.', 3),
  (4, 4, 'Pomoc při zajištění chodu domácnosti', 'Uživatel má zajištěn chod domácnosti.', 4),
  (5, 4, 'Zprostředkování kontaktu se společenským prostředím', 'Uživatel udržuje kontakt se společenským prostředím.', 5)
INSERT INTO KSSTEMA (ID, OBLAST, NAZEV, PORADI) VALUES
  (1, 1, 'Oblékání a svlékání', 1), (2, 1, 'Pohyb v domácnosti', 2),
  (3, 2, 'Osobní hygiena', 1),
  (4, 3, 'Strava', 1),
  (5, 4, 'Úklid a údržba domácnosti', 1), (6, 4, 'Nákupy a pochůzky', 2),
  (7, 5, 'Doprovod', 1)
INSERT INTO KSSPOTREBA (ID, TEMA, NAZEV, PORADI, CUSTOMIZED) VALUES
  (1, 1, 'Obléknout se a svléknout', 1, 0), (2, 2, 'Pohybovat se v domácnosti', 1, 0), (3, 2, 'Přesunout se na lůžko nebo vozík', 2, 0),
  (4, 3, 'Umýt se', 1, 0), (5, 3, 'Vykonat osobní hygienu', 2, 0),
  (6, 4, 'Mít zajištěnou stravu', 1, 0), (7, 4, 'Najíst se a napít', 2, 0),
  (8, 5, 'Mít uklizenou domácnost', 1, 0), (9, 6, 'Mít nakoupeno', 1, 0),
  (10, 7, 'Dostat se k lékaři a na úřady', 1, 0)
INSERT INTO KSSPOTREBADETAIL (ID, POTREBA, NAZEV, PORADI, CUSTOMIZED) VALUES
  (1, 1, 'Obléknout se ráno', 1, 0), (2, 1, 'Svléknout se večer', 2, 0),
  (3, 2, 'Chůze po bytě', 1, 0), (4, 3, 'Přesun z lůžka na vozík', 1, 0),
  (5, 4, 'Celková koupel', 1, 0), (6, 4, 'Mytí vlasů', 2, 0), (7, 5, 'Použití WC', 1, 0),
  (8, 6, 'Dovoz oběda', 1, 0), (9, 6, 'Příprava snídaně', 2, 0), (10, 7, 'Podání jídla', 1, 0),
  (11, 8, 'Běžný úklid', 1, 0), (12, 8, 'Praní prádla', 2, 0), (13, 9, 'Běžný nákup', 1, 0),
  (14, 10, 'Doprovod k lékaři', 1, 0), (15, 10, 'Doprovod na úřad', 2, 0)
GO
