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
-- Kinds of social service (OK-Poskytovatel) and the provider with its region, so frmKraje does not open.
INSERT INTO OKPSLUZBY (NAZEV, PARAGRAF) VALUES ('Pečovatelská služba', 40)
INSERT INTO OKPSLUZBY (NAZEV, PARAGRAF) VALUES ('Osobní asistence', 39)
INSERT INTO OKPSLUZBY (NAZEV, PARAGRAF) VALUES ('Odlehčovací služby', 44)
INSERT INTO ZENTETRO (ICO, IDENTIFIKATORSLUZBY, OKPSLUZBA, ULICE, MESTO, PSC, LAT, LNG, ADRESA_VALID)
VALUES (NULL, NULL, 1, 'Náměstí 1', 'Praha', '11000', NULL, NULL, 0)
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
