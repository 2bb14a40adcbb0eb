-- Database psx of 001_PELVALIX: the tables and views that DDataContext maps, in the form
-- DataContext.CreateDatabase emits them (DbType strings of the mapping, primary keys, IDENTITY).
-- Views: a plain working SELECT where a job reads rows from them, else no rows of the mapped shape.
-- Generated from the <Table>/<Column> attributes of the entity classes; then run seed.sql.
SET ARITHABORT ON
GO
CREATE TABLE [dbo].[ABO](
  [ID] Int NOT NULL IDENTITY,
  [DATUMIMPORTU] DateTime NOT NULL,
  [OBSAHSOUBORU] NVarChar(MAX) NOT NULL,
  [MD5HASH] VarChar(32) NOT NULL,
  [POCETDOKLADU] Int NOT NULL,
  CONSTRAINT [PK_dbo.ABO] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[AKTUALIZACE](
  [ID] Int NOT NULL IDENTITY,
  [UZIVATEL] NVarChar(128),
  [HESLO] NVarChar(128),
  CONSTRAINT [PK_dbo.AKTUALIZACE] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[auto](
  [ID] Int NOT NULL IDENTITY,
  [SPZ] VarChar(10) NOT NULL,
  [POPIS] VarChar(20) NOT NULL,
  [LM] SmallMoney NOT NULL,
  [LS] SmallMoney NOT NULL,
  [ZM] SmallMoney NOT NULL,
  [ZS] SmallMoney NOT NULL,
  [PALIVO] Int,
  CONSTRAINT [PK_dbo.auto] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[CISOBEDA](
  [ID] TinyInt NOT NULL IDENTITY,
  [ZKRATKA] VarChar(3),
  [NAZEV] VarChar(50),
  [CENAOBEDA] SmallMoney,
  [CENAOBEDAP] SmallMoney,
  [CENAOBEDAC] SmallMoney,
  [NAZEVAZKRATKA] AS ((isnull([NAZEV],'')+' - ')+isnull([ZKRATKA],'')),
  CONSTRAINT [PK_dbo.CISOBEDA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[CIVILISTA](
  [ID] Int NOT NULL IDENTITY,
  [AKTUALNI] Bit NOT NULL,
  [JMENO] VarChar(50) NOT NULL,
  [PRIJMENI] VarChar(50) NOT NULL,
  [OSCIS] Int,
  [POZNAMKA] NText,
  [PRAJM] AS ((isnull([PRIJMENI],'')+' ')+isnull([JMENO],'')),
  [CENAOBEDAVS] Money,
  [CENAOBEDANE] Money,
  [DIAOBED] Bit NOT NULL,
  [TRASA] Int,
  [CISOBEDA] TinyInt,
  [ULICE] NVarChar(40),
  [MESTO] NVarChar(50),
  [PSC] NVarChar(5),
  [ADRESA_VALID] Bit,
  CONSTRAINT [PK_dbo.CIVILISTA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[CTECKA](
  [ID] Int NOT NULL IDENTITY,
  [DeviceID] Int NOT NULL,
  [PosledniPripojeni] DateTime,
  [CasVeCtecce] DateTime,
  CONSTRAINT [PK_dbo.CTECKA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[CTECKADATA](
  [ID] Int NOT NULL IDENTITY,
  [CTECKA] Int NOT NULL,
  [BC_TIMESTAMP] DateTime NOT NULL,
  [BC_IID] Int NOT NULL,
  [BC_STRID] VarChar(128) NOT NULL,
  [BC_BARDATA] VarChar(128) NOT NULL,
  [ZPRACOVANO] Bit NOT NULL,
  [LAT] Float,
  [LNG] Float,
  CONSTRAINT [PK_dbo.CTECKADATA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[CTECKALOG](
  [ID] Int NOT NULL IDENTITY,
  [DATUM] DateTime,
  [MESSAGE] Text,
  CONSTRAINT [PK_dbo.CTECKALOG] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[CTECKAPAROVANI](
  [ID] Int NOT NULL IDENTITY,
  [CTECKA] Int NOT NULL,
  [DATUM] DateTime NOT NULL,
  [NATVRDO] Bit NOT NULL,
  [PRACOVNIK] Int NOT NULL,
  CONSTRAINT [PK_dbo.CTECKAPAROVANI] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[CTECKAZPRACOVANI](
  [ID] Int NOT NULL IDENTITY,
  [KLIENT] Int NOT NULL,
  [UKON] Int NOT NULL,
  [DATUMOD] DateTime NOT NULL,
  [DATUMDO] DateTime NOT NULL,
  [CTECKADATAOD] Int NOT NULL,
  [CTECKADATADO] Int NOT NULL,
  [POCETRAW] SmallMoney NOT NULL,
  [ROUNDING] SmallMoney NOT NULL,
  [POCET] SmallMoney NOT NULL,
  [UKONY] Int,
  [PECE] Int,
  [PRACOVNIK] Int,
  CONSTRAINT [PK_dbo.CTECKAZPRACOVANI] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[DATUMY](
  [DATUM] DateTime,
  [DENVTYDNU] NVarChar(5)
  )
GO
CREATE TABLE [dbo].[DETI](
  [ID] Int NOT NULL IDENTITY,
  [JMENO] NVarChar(11),
  [NAROZENDNE] DateTime,
  [POZNAMKA] NText,
  [PRACOVNIK] Int,
  [PRIJMENI] NVarChar(15),
  CONSTRAINT [PK_dbo.DETI] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[DIETA](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] NVarChar(30),
  CONSTRAINT [PK_dbo.DIETA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[DOKLAD](
  [ID] Int NOT NULL IDENTITY,
  [KLIENT] Int NOT NULL,
  [DATUM] DateTime NOT NULL,
  [AGENDA] TinyInt NOT NULL,
  [POZNAMKA] VarChar(10) NOT NULL,
  CONSTRAINT [PK_dbo.DOKLAD] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[DOKUMENTYKLIENT](
  [ID] Int NOT NULL IDENTITY,
  [KLIENT] Int NOT NULL,
  [POPIS] NVarChar(260) NOT NULL,
  [SOUBOR] NVarChar(260) NOT NULL,
  [VELIKOST] BigInt NOT NULL,
  [DOKUMENT] VarBinary(MAX) NOT NULL,
  [VLOZENO] DateTime,
  [ORIGINALPC] NVarChar(30) NOT NULL,
  [ORIGINALURL] NVarChar(260) NOT NULL,
  [MD5HASH] NVarChar(32) NOT NULL,
  [S3] Bit NOT NULL,
  [ETAG] NVarChar(48) NOT NULL,
  CONSTRAINT [PK_dbo.DOKUMENTYKLIENT] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[DOKUMENTYKNIHADPS](
  [ID] Int NOT NULL IDENTITY,
  [KNIHADPS] Int NOT NULL,
  [POPIS] NVarChar(260) NOT NULL,
  [SOUBOR] NVarChar(260) NOT NULL,
  [VELIKOST] BigInt NOT NULL,
  [DOKUMENT] VarBinary(MAX) NOT NULL,
  [VLOZENO] DateTime,
  [ORIGINALPC] NVarChar(30) NOT NULL,
  [ORIGINALURL] NVarChar(260) NOT NULL,
  [MD5HASH] NVarChar(32) NOT NULL,
  [S3] Bit NOT NULL,
  [ETAG] NVarChar(48) NOT NULL,
  CONSTRAINT [PK_dbo.DOKUMENTYKNIHADPS] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[DOKUMENTYKONTROLA](
  [ID] Int NOT NULL IDENTITY,
  [KONTROLA] Int NOT NULL,
  [POPIS] NVarChar(260),
  [SOUBOR] NVarChar(260) NOT NULL,
  [VELIKOST] BigInt NOT NULL,
  [DOKUMENT] VarBinary(MAX) NOT NULL,
  [VLOZENO] DateTime,
  [ORIGINALPC] NVarChar(30) NOT NULL,
  [ORIGINALURL] NVarChar(260) NOT NULL,
  [MD5HASH] NVarChar(32) NOT NULL,
  [S3] Bit NOT NULL,
  [ETAG] NVarChar(48) NOT NULL,
  CONSTRAINT [PK_dbo.DOKUMENTYKONTROLA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[DOKUMENTYPRACOVNIK](
  [ID] Int NOT NULL IDENTITY,
  [PRACOVNIK] Int NOT NULL,
  [POPIS] NVarChar(260) NOT NULL,
  [SOUBOR] NVarChar(260) NOT NULL,
  [VELIKOST] BigInt NOT NULL,
  [DOKUMENT] VarBinary(MAX) NOT NULL,
  [VLOZENO] DateTime,
  [ORIGINALPC] NVarChar(30) NOT NULL,
  [ORIGINALURL] NVarChar(260) NOT NULL,
  [MD5HASH] NVarChar(32) NOT NULL,
  [S3] Bit NOT NULL,
  [ETAG] NVarChar(48) NOT NULL,
  CONSTRAINT [PK_dbo.DOKUMENTYPRACOVNIK] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[DOKUMENTYUDALOST](
  [ID] Int NOT NULL IDENTITY,
  [UDALOST] Int NOT NULL,
  [POPIS] NVarChar(260) NOT NULL,
  [SOUBOR] NVarChar(260) NOT NULL,
  [VELIKOST] BigInt NOT NULL,
  [DOKUMENT] VarBinary(MAX) NOT NULL,
  [VLOZENO] DateTime,
  [ORIGINALPC] NVarChar(30) NOT NULL,
  [ORIGINALURL] NVarChar(260) NOT NULL,
  [MD5HASH] NVarChar(32) NOT NULL,
  [S3] Bit NOT NULL,
  [ETAG] NVarChar(48) NOT NULL,
  CONSTRAINT [PK_dbo.DOKUMENTYUDALOST] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[DONATOR](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(200),
  CONSTRAINT [PK_dbo.DONATOR] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[DONOR](
  [BANKA] NVarChar(20),
  [DIC] NVarChar(20),
  [ICO] NVarChar(20),
  [ID] Int NOT NULL IDENTITY,
  [MESTO] NVarChar(50),
  [NAZEV] NVarChar(50),
  [PSC] NVarChar(5),
  [UCET] NVarChar(20),
  [ULICE] NVarChar(50),
  [ZNENI] NVarChar(255),
  CONSTRAINT [PK_dbo.DONOR] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[DRUHpokladny](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(50),
  CONSTRAINT [PK_dbo.DRUHpokladny] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[DUCHOD](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] NVarChar(30),
  CONSTRAINT [PK_dbo.DUCHOD] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[FAKDETAIL](
  [ID] Int NOT NULL IDENTITY,
  [FAKTURA] Int NOT NULL,
  [POPIS] VarChar(255) NOT NULL,
  [POCET] Money NOT NULL,
  [DPHPROCENT] TinyInt NOT NULL,
  [BEZDPH1] Money NOT NULL,
  [DPH1] Money NOT NULL,
  [SDPH1] Money NOT NULL,
  [BEZDPH] Money NOT NULL,
  [DPH] Money NOT NULL,
  [SDPH] Money NOT NULL,
  [JEDNOTKA] VarChar(10),
  [FAKULTATIVNI] Bit NOT NULL,
  [FAKULTATIVNISLOVY] VarChar(100),
  CONSTRAINT [PK_dbo.FAKDETAIL] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[FAKTURA](
  [ID] Int NOT NULL IDENTITY,
  [DNAZEV] VarChar(100) NOT NULL,
  [DPRIJMENI] VarChar(20) NOT NULL,
  [DJMENO] VarChar(20) NOT NULL,
  [DULICE] VarChar(50) NOT NULL,
  [DPSC] VarChar(5) NOT NULL,
  [DMESTO] VarChar(50) NOT NULL,
  [DICO] VarChar(20) NOT NULL,
  [DDIC] VarChar(20) NOT NULL,
  [DBANKA] VarChar(50) NOT NULL,
  [DUCET] VarChar(50) NOT NULL,
  [DIBAN] VarChar(50) NOT NULL,
  [DSWIFT] VarChar(50) NOT NULL,
  [ONAZEV] VarChar(100) NOT NULL,
  [OPRIJMENI] VarChar(20) NOT NULL,
  [OJMENO] VarChar(20) NOT NULL,
  [OULICE] VarChar(50) NOT NULL,
  [OPSC] VarChar(5) NOT NULL,
  [OMESTO] VarChar(50) NOT NULL,
  [OICO] VarChar(20) NOT NULL,
  [ODIC] VarChar(20) NOT NULL,
  [PNAZEV] VarChar(100) NOT NULL,
  [PPRIJMENI] VarChar(20) NOT NULL,
  [PJMENO] VarChar(20) NOT NULL,
  [PULICE] VarChar(50) NOT NULL,
  [PPSC] VarChar(5) NOT NULL,
  [PMESTO] VarChar(50) NOT NULL,
  [VS] VarChar(10) NOT NULL,
  [KS] VarChar(10) NOT NULL,
  [DVYSTAVENI] DateTime NOT NULL,
  [DUSKUTECNENI] DateTime NOT NULL,
  [DSPLATNOSTI] DateTime NOT NULL,
  [zneni] VarChar(255) NOT NULL,
  [zpusobuhrady] VarChar(50) NOT NULL,
  [BEZDPH] Money NOT NULL,
  [DPHZAKLADNI] Money NOT NULL,
  [DPHSNIZENA] Money NOT NULL,
  [SDPH] Money NOT NULL,
  CONSTRAINT [PK_dbo.FAKTURA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[FINPOMERY](
  [CLENSPB] Bit,
  [COJEDALSIPRIJEM1] NVarChar(20),
  [COJEDALSIPRIJEM2] NVarChar(20),
  [COJEDALSIPRIJEM3] NVarChar(20),
  [COJEDALSIVYDAJ1] NVarChar(20),
  [COJEDALSIVYDAJ2] NVarChar(20),
  [COJEDALSIVYDAJ3] NVarChar(20),
  [DALSIPRIJEM1] Money,
  [DALSIPRIJEM2] Money,
  [DALSIPRIJEM3] Money,
  [DALSIVYDAJ1] Money,
  [DALSIVYDAJ2] Money,
  [DALSIVYDAJ3] Money,
  [DIETAPRISPEVEK] Money,
  [DUCHOD] Money,
  [FINPOMERYPARTNERA] Int,
  [NAJEM] Money,
  [PLBEZMOCNOST] Money,
  [PLPRISPEVKY] Money,
  [PRIJEM] Money,
  [ROZHODNUTI] Int,
  [SOCPOTREBNOST] Money,
  [SPOLPOSUZ] TinyInt,
  [TYPDUCHODU] Int,
  [ZMDOMACNOST] Money,
  [ZMVYZIVA] Money,
  [ZTPPRISPEVEK] Money,
  [ID] Int NOT NULL IDENTITY,
  [NEZADAVAT] Bit NOT NULL,
  CONSTRAINT [PK_dbo.FINPOMERY] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[FUNKCE](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] NVarChar(30),
  [PECOVATELKA] Bit,
  CONSTRAINT [PK_dbo.FUNKCE] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[GDPR](
  [ID] Int NOT NULL IDENTITY,
  [UZIVATEL] NVarChar(128) NOT NULL,
  [DATUM] DateTime NOT NULL,
  [ENTITA] VarChar(50) NOT NULL,
  [ENTITA_ID] Int NOT NULL,
  [DATA] Text,
  CONSTRAINT [PK_dbo.GDPR] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[JMENA](
  [JMENO] VarChar(12),
  [MUZ] Bit
  )
GO
CREATE TABLE [dbo].[KARIERA](
  [COJEJINE] NVarChar(30),
  [DATUMDO] DateTime,
  [DATUMOD] DateTime,
  [FORMA] NVarChar(30),
  [FUNKCE] Int,
  [ID] Int NOT NULL IDENTITY,
  [JINE] Money,
  [MZDA] Money,
  [OKRSEK] Int,
  [OSOBNI] Money,
  [POZNAMKA] NText,
  [PRACOVISTE] Int,
  [PRACOVNIK] Int,
  [REZIM] TinyInt,
  [RIZIKO] Money,
  [STUPEN] TinyInt,
  [TRIDA] TinyInt,
  [UVAZEK] Money,
  [ZAKLAD] Money,
  [ZASMENY] Money,
  [ZAVEDENI] Money,
  [FORMA_ZENTETRO] Int NOT NULL,
  [UVAZEK_ZENTETRO] SmallMoney NOT NULL,
  [ROZSAH] SmallInt NOT NULL,
  [PRACOVNI_POZICE] Int,
  CONSTRAINT [PK_dbo.KARIERA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KLIC](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] NVarChar(30),
  CONSTRAINT [PK_dbo.KLIC] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KLIENT](
  [BEZMOCNOST] Bit,
  [CENAOBEDANE] Money,
  [CENAOBEDAVS] Money,
  [DIAGNOZA] NText,
  [DIAOBED] Bit,
  [DIETA] Int,
  [DIETACHCE600] Bit,
  [DONOR] Int,
  [DPS] Int,
  [DVOJICE] Bit,
  [EXPORTED] Bit,
  [ID] Int NOT NULL IDENTITY,
  [JEVDPS] Bit,
  [JMENO] NVarChar(15),
  [KATBYTU] TinyInt,
  [KLIC] Int,
  [LEKAR] NVarChar(30),
  [MESTO] NVarChar(50),
  [MUZ] Bit,
  [NAROZENDNE] DateTime,
  [NAROZENV] NVarChar(50),
  [OKRSEK] Int,
  [OSCIS] Int,
  [PARTNER] Int,
  [PATRO] NVarChar(3),
  [PECOVATELKA] Int,
  [POHYBLIVOST] Int,
  [POJISTOVNA] NVarChar(30),
  [PORADINE] Int,
  [PORADIVS] Int,
  [POZNAMKA] NText,
  [POZNAMKA2] NVarChar(100),
  [PRIJMENI] NVarChar(20),
  [PRVNI] Bit,
  [PSC] NVarChar(5),
  [RODNE] NVarChar(13),
  [ROZHODNUTI] Int,
  [RSABLONA] Int,
  [SPISOVAZN] NVarChar(20),
  [SPLATNOST] TinyInt,
  [STAV] Int,
  [TELEFON] NVarChar(30),
  [TELLEKARE] NVarChar(30),
  [TITUL] NVarChar(10),
  [TRASANE] Int,
  [TRASAVS] Int,
  [TYPBYTU] Int,
  [ULICE] NVarChar(40),
  [VELBYTU] Int,
  [VYTAH] Bit,
  [ZADVERMI] Bit,
  [ZAMESTNANI] NVarChar(20),
  [ZTP] TinyInt,
  [PRAJM] AS (isnull([PRIJMENI],'') + ' ' + isnull([JMENO],'')),
  [slozenka] Int,
  [SIPO] Decimal(18,0),
  [cisobeda] TinyInt,
  [dsmlouvy] DateTime,
  [cdodatku] Int,
  [klicovy] Int,
  [OSCIL] Text,
  [EMAIL] VarChar(50),
  [DONATOR] Int,
  [ZTPTP] Int,
  [NADMORSKA] Int,
  [cisobedane] TinyInt,
  [OKPCILOVA] Int,
  [ZDROJKONTAKTU] Int,
  [FOTO] Image,
  [EXPORT_MPSV] Bit NOT NULL,
  [CISLOUCTU] VarChar(30),
  [ULICETRV] NVarChar(40),
  [PSCTRV] NVarChar(5),
  [MESTOTRV] NVarChar(50),
  [SKUPINA1] VarChar(255),
  [SKUPINA2] VarChar(255),
  [ANONYM] Bit NOT NULL,
  [PSEUDO] Bit NOT NULL,
  [ADRESA_VALID] Bit,
  [LAT] Float,
  [LNG] Float,
  [ADRESATRV_VALID] Bit,
  [PLANOVAT] Bit NOT NULL,
  CONSTRAINT [PK_dbo.KLIENT] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KNIHADPS](
  [CBYTU] SmallInt,
  [DPS] Int,
  [DRIVEMESTO] NVarChar(50),
  [DRIVEPSC] NVarChar(5),
  [DRIVEULICE] NVarChar(40),
  [JMENO] NVarChar(12),
  [KLIENT] Int,
  [NASTUP] DateTime,
  [POZNAMKA] NText,
  [PRIJMENI] NVarChar(20),
  [PRJMENO] NVarChar(12),
  [PRMESTO] NVarChar(50),
  [PRPRIJMENI] NVarChar(15),
  [PRPSC] NVarChar(5),
  [PRTEL] NVarChar(20),
  [PRULICE] NVarChar(40),
  [PRVZTAH] Int,
  [RC] NVarChar(16),
  [TELEFON] NVarChar(30),
  [ID] Int NOT NULL IDENTITY,
  [KONEC] DateTime,
  [MOBIL] NVarChar(20),
  [ZAVISLOST] Int NOT NULL,
  [MAPS] Bit NOT NULL,
  [NAROZENDNE] DateTime,
  [PRAJM] AS ((isnull([PRIJMENI],'')+' ')+isnull([JMENO],'')),
  [ADRESADRIVE_VALID] Bit,
  [ADRESAPR_VALID] Bit,
  CONSTRAINT [PK_dbo.KNIHADPS] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KOMPENZACNI_POMUCKY](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(4096) NOT NULL,
  [POPIS] VarChar(4096) NOT NULL,
  [CENA] VarChar(4096) NOT NULL,
  CONSTRAINT [PK_dbo.KOMPENZACNI_POMUCKY] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KONFIGURACE](
  [DATA] Text,
  [ID] Int NOT NULL IDENTITY,
  CONSTRAINT [PK_dbo.KONFIGURACE] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KONTAKT](
  [ID] Int NOT NULL IDENTITY,
  [JMENO] NVarChar(15),
  [KLIENT] Int NOT NULL,
  [MESTO] NVarChar(50),
  [MOBIL] NVarChar(20),
  [PRIJMENI] NVarChar(20),
  [PSC] NVarChar(5),
  [TEL2] NVarChar(20),
  [TELEFON] NVarChar(30),
  [TEXT] NText,
  [TYPKONTAKTU] Int,
  [ULICE] NVarChar(40),
  [VZTAH] Int,
  [JEVYCHOZI] Bit NOT NULL,
  [EMAIL] VarChar(50),
  [STAT] VarChar(50),
  [ANONYM] Bit NOT NULL,
  [PSEUDO] Bit NOT NULL,
  [INFORMOVAT] Bit NOT NULL,
  [INFORMOVAT_TEXT] VarChar(500) NOT NULL,
  [HESLO] VarChar(50) NOT NULL,
  [ADRESA_VALID] Bit,
  CONSTRAINT [PK_dbo.KONTAKT] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KONTROLA](
  [DATUM] DateTime,
  [ID] Int NOT NULL IDENTITY,
  [KLIENT] Int,
  [PROVEDL] VarChar(35),
  [TEXT] NText,
  [CASOD] DateTime,
  [CASDO] DateTime,
  [MISTO] VarChar(200),
  [VEC] VarChar(200),
  [DULEZITOST] Int NOT NULL,
  [SKUPINA1] VarChar(50) NOT NULL,
  [SKUPINA2] VarChar(50) NOT NULL,
  [ZAMEK] Bit NOT NULL,
  [LAT] Float,
  [LNG] Float,
  CONSTRAINT [PK_dbo.KONTROLA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KONTROLA_ODBER](
  [ID] Int NOT NULL IDENTITY,
  [KONTROLA] Int NOT NULL,
  [UZIVATEL] NVarChar(128) NOT NULL,
  [PRECTENO] Bit NOT NULL,
  [PRECTENO_KDY] DateTime,
  [PRECTENO_KDE] VarChar(30),
  [HVEZDICKA] Bit NOT NULL,
  [DELETED] Bit NOT NULL,
  CONSTRAINT [PK_dbo.KONTROLA_ODBER] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KONTROLA_ZAMEK](
  [ID] Int NOT NULL IDENTITY,
  [DATUM] DateTime NOT NULL,
  CONSTRAINT [PK_dbo.KONTROLA_ZAMEK] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KONTROLATEXT](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(25) NOT NULL,
  [TEXT] NText NOT NULL,
  [JE_VYCHOZI] Bit NOT NULL,
  CONSTRAINT [PK_dbo.KONTROLATEXT] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KRAJE](
  [ID] Int NOT NULL IDENTITY,
  [ZKRATKA] VarChar(2) NOT NULL,
  [NAZEV] VarChar(20) NOT NULL,
  [KRAJSKEMESTO] VarChar(20) NOT NULL,
  CONSTRAINT [PK_dbo.KRAJE] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KSS](
  [ID] Int NOT NULL IDENTITY,
  [KLIENT] Int NOT NULL,
  [DATUM] DateTime NOT NULL,
  [zakladnipraniuzivatele] Text,
  [zakladnipokyny] Text,
  [OKPSLUZBA] Int NOT NULL,
  CONSTRAINT [PK_dbo.KSS] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KSSOBLAST](
  [ID] Int NOT NULL,
  [OKPSLUZBA] Int NOT NULL,
  [NAZEV] VarChar(256) NOT NULL,
  [VYSLEDNA_KOMPETENCE] VarChar(4096) NOT NULL,
  [PORADI] Int NOT NULL,
  CONSTRAINT [PK_dbo.KSSOBLAST] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KSSPOLOZKY](
  [ID] Int NOT NULL IDENTITY,
  [KSS] Int NOT NULL,
  [KSSPOTREBADETAIL] Int NOT NULL,
  [ZPUSOBPODPORY] Text,
  [RIZIKA] Text,
  [KDOPODPORUZAJISTI] VarChar(128),
  [INTENZITAPECE] VarChar(128),
  [UKON] Int,
  CONSTRAINT [PK_dbo.KSSPOLOZKY] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KSSPOLOZKYPOMUCKY](
  [ID] Int NOT NULL IDENTITY,
  [KSSPOLOZKY] Int NOT NULL,
  [NAZEV] VarChar(128),
  [ZAJISTENI] VarChar(128),
  CONSTRAINT [PK_dbo.KSSPOLOZKYPOMUCKY] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KSSPOMUCKA](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(50) NOT NULL,
  CONSTRAINT [PK_dbo.KSSPOMUCKA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KSSPOTREBA](
  [ID] Int NOT NULL,
  [TEMA] Int NOT NULL,
  [NAZEV] VarChar(256) NOT NULL,
  [PORADI] Int NOT NULL,
  [CUSTOMIZED] Bit NOT NULL,
  CONSTRAINT [PK_dbo.KSSPOTREBA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KSSPOTREBADETAIL](
  [ID] Int NOT NULL,
  [POTREBA] Int NOT NULL,
  [NAZEV] VarChar(256) NOT NULL,
  [PORADI] Int NOT NULL,
  [CUSTOMIZED] Bit NOT NULL,
  CONSTRAINT [PK_dbo.KSSPOTREBADETAIL] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KSSRIZIKO](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(50) NOT NULL,
  [ZNENI] Text NOT NULL,
  CONSTRAINT [PK_dbo.KSSRIZIKO] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KSSTEMA](
  [ID] Int NOT NULL,
  [OBLAST] Int NOT NULL,
  [NAZEV] VarChar(256) NOT NULL,
  [PORADI] Int NOT NULL,
  CONSTRAINT [PK_dbo.KSSTEMA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[KSSZPUSOBPODPORY](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(50) NOT NULL,
  [ZNENI] Text NOT NULL,
  CONSTRAINT [PK_dbo.KSSZPUSOBPODPORY] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[LEKAR](
  [NAZEV] NVarChar(30),
  [TELEFON] NVarChar(30),
  [ID] Int NOT NULL IDENTITY,
  CONSTRAINT [PK_dbo.LEKAR] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[LOCK](
  [ID] Int NOT NULL IDENTITY,
  [DATUMOD] DateTime NOT NULL,
  [DATUMDO] DateTime NOT NULL,
  [TYPZAMKU] Int NOT NULL,
  CONSTRAINT [PK_dbo.LOCK] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[LOCK_HISTORY](
  [ID] Int NOT NULL IDENTITY,
  [xuser] VarChar(128),
  [host] VarChar(128),
  [old_from] DateTime,
  [old_to] DateTime,
  [new_from] DateTime,
  [new_to] DateTime,
  [changed] DateTime,
  [old_TYPZAMKU] Int,
  [new_TYPZAMKU] Int,
  CONSTRAINT [PK_dbo.LOCK_HISTORY] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[LOCK_KLIENT](
  [ID] Int NOT NULL IDENTITY,
  [KLIENT] Int NOT NULL,
  [DATUMOD] DateTime NOT NULL,
  [DATUMDO] DateTime NOT NULL,
  [TYPZAMKU] Int NOT NULL,
  CONSTRAINT [PK_dbo.LOCK_KLIENT] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[LOCK_KLIENT_HISTORY](
  [ID] Int NOT NULL IDENTITY,
  [xuser] VarChar(128),
  [host] VarChar(128),
  [klient] Int,
  [old_from] DateTime,
  [old_to] DateTime,
  [new_from] DateTime,
  [new_to] DateTime,
  [changed] DateTime,
  [old_TYPZAMKU] Int,
  [new_TYPZAMKU] Int,
  CONSTRAINT [PK_dbo.LOCK_KLIENT_HISTORY] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[LOG_LOGIN](
  [ID] Int NOT NULL IDENTITY,
  [UZIVATEL] NVarChar(128) NOT NULL,
  [DATUM_USER] DateTime NOT NULL,
  [DATUM_SERVER] DateTime NOT NULL,
  [USER_MACHINE] VarChar(30) NOT NULL,
  [USER_NAME] VarChar(20) NOT NULL,
  [VERZE] Int NOT NULL,
  [STARTUPPATH] VarChar(260) NOT NULL,
  [COMMANDLINE_ARGS] VarChar(256) NOT NULL,
  [OS_NAME] VarChar(256) NOT NULL,
  [CPU_NAME] VarChar(100) NOT NULL,
  [CPU_ARCHITEKTURA] VarChar(6) NOT NULL,
  [HDD_TOTAL] BigInt NOT NULL,
  [HDD_FREE] BigInt NOT NULL,
  [MEM_TOTAL] BigInt NOT NULL,
  [MEM_FREE] BigInt NOT NULL,
  [SCREEN_W] Int NOT NULL,
  [SCREEN_H] Int NOT NULL,
  [VERZE_DBE] VarChar(255),
  [USER_IP] VarChar(255),
  [FONT_SIZE] Int,
  CONSTRAINT [PK_dbo.LOG_LOGIN] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[LOG_PRINT](
  [ID] Int NOT NULL IDENTITY,
  [USERNAME] NVarChar(128) NOT NULL,
  [DATUM] DateTime NOT NULL,
  [REPORT] VarChar(255) NOT NULL,
  [AKCE] VarChar(4) NOT NULL,
  [USER_MACHINE] VarChar(30) NOT NULL,
  CONSTRAINT [PK_dbo.LOG_PRINT] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[LOG_ZAZNAM](
  [ID] Int NOT NULL IDENTITY,
  [UZIVATEL] NVarChar(128) NOT NULL,
  [DATUM] DateTime NOT NULL,
  [ENTITA] VarChar(50) NOT NULL,
  [ENTITA_ID] Int NOT NULL,
  [AKCE] VarChar(1) NOT NULL,
  [STRING] VarChar(128) NOT NULL,
  [USER_MACHINE] VarChar(30) NOT NULL,
  CONSTRAINT [PK_dbo.LOG_ZAZNAM] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[MSG_INVOLVE](
  [ID] Int NOT NULL IDENTITY,
  [UDALOST] Int NOT NULL,
  [ENTITA] VarChar(50) NOT NULL,
  [ENTITA_ID] Int NOT NULL,
  CONSTRAINT [PK_dbo.MSG_INVOLVE] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[MSG_ODBER](
  [ID] Int NOT NULL IDENTITY,
  [UDALOST] Int NOT NULL,
  [UZIVATEL] NVarChar(128) NOT NULL,
  [SEVERITY] Int NOT NULL,
  [PRECTENO] Bit NOT NULL,
  [PRECTENO_KDY] DateTime,
  [PRECTENO_KDE] VarChar(30),
  [HVEZDICKA] Bit NOT NULL,
  [DELETED] Bit NOT NULL,
  [NOTIFIKACE] BigInt,
  CONSTRAINT [PK_dbo.MSG_ODBER] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[MSG_UDALOST](
  [ID] Int NOT NULL IDENTITY,
  [DATUM_VYTVORENI] DateTime NOT NULL,
  [DATUM_UDALOSTI] DateTime NOT NULL,
  [ZAVAZNOST] Int NOT NULL,
  [SKUPINA1] VarChar(50),
  [SKUPINA2] VarChar(50),
  [ORIGIN] Bit NOT NULL,
  [PREDMET] VarChar(255) NOT NULL,
  [BODY] NText NOT NULL,
  [DELETED] Bit NOT NULL,
  [ORIGINATOR] VarChar(128) NOT NULL,
  CONSTRAINT [PK_dbo.MSG_UDALOST] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[NASTAVENI](
  [pocitac] VarChar(100),
  [mailme] VarChar(60),
  [ID] Int NOT NULL IDENTITY,
  [F2] VarChar(20),
  [F4] VarChar(20),
  [ENTER] VarChar(20),
  [F6] VarChar(20),
  [F7] VarChar(20),
  [F8] VarChar(20),
  [DEL] VarChar(20),
  [to] VarChar(20),
  [maximize] VarChar(20),
  [ALeft] VarChar(20),
  [ATop] VarChar(20),
  [AVLeft] VarChar(20),
  [AVTop] VarChar(20),
  [CLeft] VarChar(20),
  [CTop] VarChar(20),
  [AHeight] VarChar(20),
  [AVHeight] VarChar(20),
  [CHeight] VarChar(20),
  [VS] VarChar(20),
  [NE] VarChar(20),
  [PRVS] VarChar(20),
  [PRNE] VarChar(20),
  [OD] VarChar(20),
  [NazevFa] VarChar(20),
  [UliceFa] VarChar(20),
  [PSCFa] VarChar(20),
  [MestoFa] VarChar(20),
  [ICOFa] VarChar(20),
  [DICFa] VarChar(20),
  [BankaFa] VarChar(20),
  [UcetFa] VarChar(20),
  [KSFa] VarChar(20),
  [SplatnostFa] VarChar(20),
  [TextFa] VarChar(20),
  [CisloFa] VarChar(20),
  [naza] VarChar(20),
  [intro] VarChar(20),
  [outro] VarChar(20),
  [typ] VarChar(20),
  [vltrasy] VarChar(20),
  [stvrzenka] VarChar(300),
  [datum] VarChar(20),
  [on] VarChar(20),
  [onprac] VarChar(20),
  [uhrady] VarChar(20),
  [pece] VarChar(20),
  [obedy] VarChar(20),
  [hlav1] VarChar(20),
  [hlav2] VarChar(20),
  [hlav3] VarChar(20),
  [reditel1] VarChar(20),
  [reditel2] VarChar(20),
  [schvalil1] VarChar(20),
  [schvalil2] VarChar(20),
  [reditelka1] VarChar(20),
  [reditelka2] VarChar(20),
  [cislosetreni] VarChar(20),
  [cstyp] VarChar(20),
  [csvs] VarChar(20),
  [csusess] VarChar(20),
  [csss] VarChar(20),
  [ooaskfortemplate] VarChar(20),
  [moznostiTab] VarChar(20),
  [platna] VarChar(20),
  [jideldatum] VarChar(20),
  [pokladnasort] VarChar(20),
  [pokladnafilter] VarChar(20),
  [frmUkonyPoOkrscichDatumOd] VarChar(20),
  [frmUkonyPoOkrscichDatumDo] VarChar(20),
  [frmUkonyPoOkrscichchkalsi] VarChar(20),
  [kartashow] VarChar(20),
  [rozhTisk] VarChar(20),
  [frmObdobiLibDatumOd] VarChar(20),
  [frmObdobiLibDatumDo] VarChar(20),
  [cstypslozenka] VarChar(20),
  [csvsslozenka] VarChar(20),
  [csusessslozenka] VarChar(20),
  [csssslozenka] VarChar(20),
  [adresa1slozenka] VarChar(50),
  [adresa2slozenka] VarChar(50),
  [adresa3slozenka] VarChar(50),
  [ucetslozenka] VarChar(20),
  [LastUpdateCheck] VarChar(20),
  [verze] VarChar(20),
  [SkupinaUkonuCombo] VarChar(20),
  [razeniplachty] VarChar(20),
  [verze4] VarChar(20),
  [podporalogin] VarChar(20),
  [netisknoutpredal] VarChar(20),
  [tisknoutpredal] VarChar(20),
  [nadpisstvrzenky] VarChar(100),
  [fnazev] VarChar(20),
  [fjmeno] VarChar(20),
  [fprijmeni] VarChar(20),
  [fulice] VarChar(20),
  [fpsc] VarChar(20),
  [fmesto] VarChar(20),
  [fico] VarChar(20),
  [fdic] VarChar(20),
  [fbanka] VarChar(20),
  [fucet] VarChar(20),
  [denniplandatum] VarChar(20),
  [poznamkaktrase] VarChar(20),
  CONSTRAINT [PK_dbo.NASTAVENI] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[NEODPRAC](
  [ID] Int NOT NULL IDENTITY,
  [PRACOVNIK] Int,
  [DATUMOD] DateTime NOT NULL,
  [DATUMDO] DateTime NOT NULL,
  [DUVOD] VarChar(50),
  [LAT_OD] Float,
  [LNG_OD] Float,
  [LAT_DO] Float,
  [LNG_DO] Float,
  [ZAMEK] Bit NOT NULL,
  CONSTRAINT [PK_dbo.NEODPRAC] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[OBEDY](
  [NAZEV] NVarChar(128) NOT NULL,
  [vlastnik] NVarChar(128),
  [spravce] Bit NOT NULL,
  [pracovnici] Bit NOT NULL,
  [ukony] Bit NOT NULL,
  [zamky] Bit NOT NULL,
  [SETRENI] Bit NOT NULL,
  [KONTROLY] Bit NOT NULL,
  [KONTAKTY] Bit NOT NULL,
  [STANDARDY] Bit NOT NULL,
  [SMLOUVY] Bit NOT NULL,
  [OKRSEK] VarChar(100),
  [POKLADNA] VarChar(100),
  [STIZNOSTI] Bit NOT NULL,
  [DATA] Text,
  [GDPR] Bit NOT NULL,
  [PLACHTA] Bit NOT NULL,
  [DOKUMENTY] Bit NOT NULL,
  [ISENABLED] Bit NOT NULL,
  [PRACOVNIK] Int,
  [HR] Bit NOT NULL,
  [KONTROLA_ZAMEK] Bit NOT NULL,
  [ODPRAC_ZAMEK] Bit NOT NULL,
  [QR_POLOHA] Bit NOT NULL,
  [DESKTOP] Bit NOT NULL,
  [WEB] Bit NOT NULL,
  [KLIENTI] Bit NOT NULL,
  [UCTOVANI] Bit NOT NULL,
  [CTECKY] Bit NOT NULL,
  [KLIENT_ZAMEK] Bit NOT NULL,
  [IPP_ZAMEK] Bit NOT NULL,
  CONSTRAINT [PK_dbo.OBEDY] PRIMARY KEY ([NAZEV])
  )
GO
CREATE TABLE [dbo].[OBEDYC](
  [ID] Int NOT NULL IDENTITY,
  [CENAOBEDA] Money,
  [CISOBEDA] TinyInt,
  [DATUM] DateTime,
  [POCET] SmallMoney,
  [POZNAMKA] NText,
  [CIVILISTA] Int,
  [TRASA] Int,
  CONSTRAINT [PK_dbo.OBEDYC] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[OBEDYP](
  [ID] Int NOT NULL IDENTITY,
  [CENAOBEDA] Money,
  [CISOBEDA] TinyInt,
  [DATUM] DateTime,
  [POCET] SmallMoney,
  [POZNAMKA] NText,
  [PRACOVNIK] Int,
  [TRASA] Int,
  CONSTRAINT [PK_dbo.OBEDYP] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[ODPRAC](
  [ID] Int NOT NULL IDENTITY,
  [PRACOVNIK] Int,
  [DATUMOD] DateTime NOT NULL,
  [DATUMDO] DateTime NOT NULL,
  [POZNAMKA] VarChar(255),
  [DENOD] AS (CONVERT([datetime],floor(CONVERT([float],[DATUMOD],0)),0)),
  [LAT_OD] Float,
  [LNG_OD] Float,
  [LAT_DO] Float,
  [LNG_DO] Float,
  [ZAMEK] Bit NOT NULL,
  CONSTRAINT [PK_dbo.ODPRAC] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[ODPRAC_KLIENT](
  [ID] Int NOT NULL IDENTITY,
  [ODPRAC] Int NOT NULL,
  [KLIENT] Int NOT NULL,
  [PORADI] Int NOT NULL,
  [CAST_DNE] NVarChar(1),
  CONSTRAINT [PK_dbo.ODPRAC_KLIENT] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[ODPRAC_ZAMEK](
  [ID] Int NOT NULL IDENTITY,
  [DATUMOD] DateTime NOT NULL,
  [DATUMDO] DateTime NOT NULL,
  CONSTRAINT [PK_dbo.ODPRAC_ZAMEK] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[ODUVODNENI](
  [NAZEV] NVarChar(50),
  [PLATIPLNE0] Bit,
  [PLATIPLNE1] Bit,
  [PLATIPLNE2] Bit,
  [RSABLONA] Int,
  [TEXT] NText,
  [TYPKLIENTAMASK] Int,
  [TYPPECEMASK] Int,
  [ID] Int NOT NULL IDENTITY,
  CONSTRAINT [PK_dbo.ODUVODNENI] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[OKPCILOVA](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] NVarChar(128) NOT NULL,
  [NABIZET] Bit NOT NULL,
  [VYCHOZI] Bit NOT NULL,
  CONSTRAINT [PK_dbo.OKPCILOVA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[OKPFAKULTATIVNI](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] NVarChar(128) NOT NULL,
  CONSTRAINT [PK_dbo.OKPFAKULTATIVNI] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[OKPFAKULTATIVNISLUZBY](
  [ID] Int NOT NULL IDENTITY,
  [OKPFAKULTATIVNI] Int NOT NULL,
  [OKPSLUZBA] Int NOT NULL,
  CONSTRAINT [PK_dbo.OKPFAKULTATIVNISLUZBY] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[OKPSLUZBY](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] NVarChar(128) NOT NULL,
  [PARAGRAF] Int NOT NULL,
  CONSTRAINT [PK_dbo.OKPSLUZBY] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[OKRSEK](
  [CISLO] TinyInt,
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] NVarChar(25),
  [POZNAMKA] NText,
  [PRACOVNIK] Int,
  [ZASTUPCE] Int,
  [OSCISOD] Int NOT NULL,
  [OSCISDO] Int NOT NULL,
  [BARVA] Int,
  CONSTRAINT [PK_dbo.OKRSEK] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[OSOBNICILE](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(50),
  [ZNENI] VarChar(2500),
  CONSTRAINT [PK_dbo.OSOBNICILE] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[palivo](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(10) NOT NULL,
  CONSTRAINT [PK_dbo.palivo] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[PARAGRAF](
  [ID] Int NOT NULL IDENTITY,
  [PARZNENI] NText,
  [RSABLONA] Int,
  [TYPKLIENTA] TinyInt,
  [TYPPECE] TinyInt,
  CONSTRAINT [PK_dbo.PARAGRAF] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[PECE](
  [CENAOBEDA] Money,
  [CENAUKONU] Money,
  [CISOBEDA] TinyInt,
  [DATUM] DateTime,
  [DATUMVAZNE] Bit,
  [PECOVATELKA] Int,
  [POCET] SmallMoney,
  [TRASA] Int,
  [UKONY] Int,
  [ID] Int NOT NULL IDENTITY,
  CONSTRAINT [PK_dbo.PECE] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[PLACENI](
  [ID] Int NOT NULL IDENTITY,
  [PLACENI] NVarChar(25),
  CONSTRAINT [PK_dbo.PLACENI] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[PLANPRACE](
  [ID] Int NOT NULL IDENTITY,
  [UKONY] Int NOT NULL,
  [PRACOVNIK] Int,
  [DATUM] DateTime,
  [CASOD] DateTime,
  [CASDO] DateTime,
  [POCET] Money NOT NULL,
  [POZNAMKA] VarChar(255),
  CONSTRAINT [PK_dbo.PLANPRACE] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[PLATY](
  [PRAXEDO] TinyInt,
  [PRAXEOD] TinyInt,
  [STUPEN] TinyInt,
  [TRIDA1] Money,
  [TRIDA10] Money,
  [TRIDA11] Money,
  [TRIDA12] Money,
  [TRIDA2] Money,
  [TRIDA3] Money,
  [TRIDA4] Money,
  [TRIDA5] Money,
  [TRIDA6] Money,
  [TRIDA7] Money,
  [TRIDA8] Money,
  [TRIDA9] Money,
  [ID] Int NOT NULL IDENTITY,
  CONSTRAINT [PK_dbo.PLATY] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[POHYB](
  [ID] Int NOT NULL IDENTITY,
  [DATUM] SmallDateTime NOT NULL,
  [DOKLAD] VarChar(10) NOT NULL,
  [CENA] Money,
  [PUJCOVNE] Money,
  [POCET] Money NOT NULL,
  [ZBOZI] Int NOT NULL,
  [LEGENDA] VarChar(80),
  [KLIENT] Int,
  [cislo] AS (case when (charindex('/',[doklad]) = 0) then null else (case when (isnumeric(substring([doklad],2,(charindex('/',[doklad]) - 2))) = 1) then (convert(int,substring([doklad],2,(charindex('/',[doklad]) - 2)))) end) end),
  [rok] AS (case when (isnumeric(substring([doklad],(charindex('/',[doklad]) + 1),10)) = 1) then (convert(int,substring([doklad],(charindex('/',[doklad]) + 1),10))) end),
  CONSTRAINT [PK_dbo.POHYB] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[POHYB_](
  [PrimaryKey] Int NOT NULL IDENTITY,
  [ID] Int,
  [DATUM] DateTime,
  [DOKLAD] VarChar(15),
  [POCET] Money,
  [ZBOZI] Int,
  [CENA] Money,
  [PUJCOVNE] Money,
  [KLIENT] Int,
  CONSTRAINT [PK_dbo.POHYB_] PRIMARY KEY ([PrimaryKey])
  )
GO
CREATE TABLE [dbo].[POHYBLIVOST](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] NVarChar(30),
  CONSTRAINT [PK_dbo.POHYBLIVOST] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[POKLADNA](
  [CASTKA] Money,
  [DATUM] DateTime,
  [OBDOBI] DateTime,
  [POZNAMKA] NVarChar(255),
  [SLOUPEC] Int,
  [STRAVNIK] Int,
  [ID] Int NOT NULL IDENTITY,
  [DRUHPOKLADNY] Int,
  CONSTRAINT [PK_dbo.POKLADNA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[PRACOVISTE](
  [ID] Int NOT NULL IDENTITY,
  [JETODPS] Bit,
  [KATBYTU] TinyInt,
  [MESTO] NVarChar(50),
  [NAZEV] NVarChar(50),
  [OKRSEK] Int,
  [PSC] NVarChar(5),
  [TYPBYTU] NVarChar(30),
  [ULICE] NVarChar(40),
  [VYTAH] Bit,
  CONSTRAINT [PK_dbo.PRACOVISTE] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[PRACOVNI_POZICE](
  [ID] Int NOT NULL IDENTITY,
  [CLENENI] VarChar(8) NOT NULL,
  [SKUPINA] VarChar(34) NOT NULL,
  [NAZEV] VarChar(59) NOT NULL,
  CONSTRAINT [PK_dbo.PRACOVNI_POZICE] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[PRACOVNIK](
  [A] Bit,
  [AJ] Bit,
  [B] Bit,
  [C] Bit,
  [CENAOBEDANE] Money,
  [CENAOBEDAVS] Money,
  [CPRUKAZU] NVarChar(15),
  [D] Bit,
  [DIAOBED] Bit,
  [E] Bit,
  [ID] Int NOT NULL IDENTITY,
  [JAZYK] NVarChar(15),
  [JMENO] NVarChar(15),
  [JMENOKONTAKTU] NVarChar(25),
  [JMENOPARTNERA] NVarChar(25),
  [MAOBEDY] Bit,
  [MESTO] NVarChar(50),
  [MUZ] Bit,
  [NARODNOST] NVarChar(15),
  [NAROZENDNE] DateTime,
  [NAROZENV] NVarChar(20),
  [NJ] Bit,
  [OPCIS] NVarChar(12),
  [OSCIS] Int,
  [PMESTO] NVarChar(50),
  [POZNAMKA] NText,
  [POZNKONTAKTU] NText,
  [POZNPARTNERA] NText,
  [PPSC] NVarChar(5),
  [PRACOVISTE] Int,
  [PRIJMENI] NVarChar(20),
  [PSC] NVarChar(5),
  [PTELEFON] NVarChar(30),
  [PULICE] NVarChar(40),
  [RJ] Bit,
  [RODNE] NVarChar(15),
  [STAV] Int,
  [STPRISLUSNOST] NVarChar(5),
  [T] Bit,
  [TELEFON] NVarChar(30),
  [TITUL] NVarChar(10),
  [ULICE] NVarChar(40),
  [VRACENIPRUKAZU] DateTime,
  [VYDANIPRUKAZU] DateTime,
  [ZDRAVI] NText,
  [PRAJM] AS (isnull([PRIJMENI],'') + ' ' + isnull([JMENO],'')),
  [VZDELANI] Int NOT NULL,
  [FOTO] Image,
  [AKTUALNI] Bit NOT NULL,
  [POJISTOVNA] NVarChar(30),
  [CISOBEDA] TinyInt,
  [ANONYM] Bit NOT NULL,
  [PSEUDO] Bit NOT NULL,
  [VYKAZ_MPSV] Bit NOT NULL,
  [IPPTELEFON] NVarChar(30),
  [SKUPINA1] VarChar(50),
  [SKUPINA2] VarChar(50),
  [EMAIL] VarChar(254) NOT NULL,
  [BARVA] Int,
  [ADRESA_VALID] Bit,
  [ADRESAP_VALID] Bit,
  CONSTRAINT [PK_dbo.PRACOVNIK] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[PRIBUZNY](
  [NAZEV] NVarChar(20),
  [ID] Int NOT NULL IDENTITY,
  CONSTRAINT [PK_dbo.PRIBUZNY] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[PSC](
  [ID] Int NOT NULL,
  [Obec] NVarChar(35),
  [PSC] NVarChar(5),
  [Posta] NVarChar(35),
  [cetnost] Int,
  CONSTRAINT [PK_dbo.PSC] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[PUSOBNOST](
  [ID] Int NOT NULL IDENTITY,
  [ZENTETRO] Int NOT NULL,
  [KRAJ] Int NOT NULL,
  [LICENCE] VarChar(8000),
  CONSTRAINT [PK_dbo.PUSOBNOST] PRIMARY KEY ([ID]),
  CONSTRAINT [UQ_dbo.PUSOBNOST] UNIQUE ([ZENTETRO], [KRAJ])
  )
GO
CREATE TABLE [dbo].[QR](
  [ID] Int NOT NULL IDENTITY,
  [ROZHODNUTI] Int NOT NULL,
  [NAZEV] VarChar(30) NOT NULL,
  CONSTRAINT [PK_dbo.QR] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[QR_UKON](
  [ID] Int NOT NULL IDENTITY,
  [QR] Int NOT NULL,
  [UKON] Int NOT NULL,
  [MINUT] Int NOT NULL,
  [PORADI] Int NOT NULL,
  CONSTRAINT [PK_dbo.QR_UKON] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[RADA](
  [KLIENT] Int NOT NULL,
  [DATUM] DateTime NOT NULL,
  [CISLO] Int NOT NULL,
  [CIVILISTA] Int,
  [ID] Int NOT NULL IDENTITY,
  [VS] VarChar(20),
  CONSTRAINT [PK_dbo.RADA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[revize](
  [ID] Int NOT NULL IDENTITY,
  [KLIENT] Int NOT NULL,
  [DATUM] DateTime NOT NULL,
  [zamerenipece] Text,
  [oscil] Text,
  [poznamka] Text,
  [klicovy] Int,
  [revize] DateTime,
  [HODNOCENI_KLIENT] Text,
  [HODNOCENI_ORGANIZACE] Text,
  [VLASTNIZDROJE] Text,
  [RIZIKA] Text,
  [POPIS_SITUACE] Text,
  [ZAMEK] Bit NOT NULL,
  CONSTRAINT [PK_dbo.revize] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[REVIZE_ZAMEK](
  [ID] Int NOT NULL IDENTITY,
  [DATUM] DateTime NOT NULL,
  CONSTRAINT [PK_dbo.REVIZE_ZAMEK] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[ROZHODNUTI](
  [CISLO] SmallInt,
  [CJEDNACI] NVarChar(40),
  [DDORUCENI] DateTime,
  [DNABYTI] DateTime,
  [DODVOLANI] DateTime,
  [DPODANI] DateTime,
  [DROZHODNUTI] DateTime,
  [DUKONCENI] DateTime,
  [DZAHAJENI] DateTime,
  [EMAIL] NVarChar(50),
  [FAX] NVarChar(50),
  [HLAVICKA1] NVarChar(150),
  [HLAVICKA2] NVarChar(150),
  [HLAVICKA3] NVarChar(150),
  [HLAVICKA4] NVarChar(150),
  [ID] Int NOT NULL IDENTITY,
  [IDZRUSENE] Int,
  [IVSONE] Bit,
  [KLIENT] Int,
  [MAPLATIT] Money,
  [ODDO] NText,
  [ODVOLALSE] Bit,
  [ODVOLANI] NText,
  [ODVRESULT] NVarChar(10),
  [OKRSEK] Int,
  [PARAGRAF] NText,
  [PLACENI] NText,
  [PLATIPLNE] TinyInt,
  [PLATNE] Bit,
  [PODPIS1] NVarChar(50),
  [POZNAMKA] NText,
  [RSABLONA] Int,
  [SPISOVAZN] NVarChar(20),
  [TYP] TinyInt,
  [UHRADA] NText,
  [UPOZORNENI] NText,
  [VYRIZUJE] NVarChar(25),
  [VYRIZUJE2] NVarChar(50),
  [ZAHAJENI] Bit,
  [ZDUVODNENI] NText,
  [podpis2] NVarChar(150),
  [dsmlouvy] DateTime,
  [cdodatku] Int,
  [UKONCENI] Int,
  CONSTRAINT [PK_dbo.ROZHODNUTI] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[RSABLONA](
  [CISLO] Int,
  [CJEDNACI] NVarChar(40),
  [EMAIL] NVarChar(50),
  [FAX] NVarChar(50),
  [FILENAME] NVarChar(50),
  [HLAVICKA1] NVarChar(150),
  [HLAVICKA2] NVarChar(150),
  [HLAVICKA3] NVarChar(150),
  [HLAVICKA4] NVarChar(150),
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] NVarChar(50),
  [ODVOLANI] NText,
  [PathToLogo] NVarChar(255),
  [PODPIS1] NVarChar(50),
  [SPISOVAZN] NVarChar(20),
  [TEL] NVarChar(50),
  [TISKNOUTDATUMPREVZETI] Bit,
  [UPOZORNENI] NText,
  [V] NVarChar(30),
  [VYRIZUJE] NVarChar(25),
  [VYRIZUJE2] NVarChar(25),
  [podpis2] NVarChar(150),
  CONSTRAINT [PK_dbo.RSABLONA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[S3](
  [ID] Int NOT NULL IDENTITY,
  [ENDPOINT] NVarChar(255) NOT NULL,
  [BUCKET] NVarChar(63) NOT NULL,
  [ACCESSKEY] NVarChar(255) NOT NULL,
  [SECRETKEY] NVarChar(255) NOT NULL,
  [TARGET] Bit NOT NULL,
  CONSTRAINT [PK_dbo.S3] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[SETRENI](
  [CISLO] Int,
  [ID] Int NOT NULL IDENTITY,
  [JMENO] NVarChar(12),
  [MESTO] NVarChar(50),
  [NAHLASIL] NVarChar(40),
  [NAROZENDNE] DateTime,
  [PODANO] DateTime,
  [POZNAMKA] NText,
  [PRACOVNIK] Int,
  [PRIJMENI] NVarChar(20),
  [PSC] NVarChar(5),
  [RODNE] NVarChar(13),
  [ROZHODNUTI] Int,
  [SETRENO] DateTime,
  [STAV] Int,
  [TELEFON] NVarChar(30),
  [ULICE] NVarChar(40),
  [CASOD] DateTime,
  [CASDO] DateTime,
  [PRACOVNIK2] Int,
  [PRAJM] AS ((isnull([PRIJMENI],'')+' ')+isnull([JMENO],'')),
  [VYSLEDEK] VarChar(50),
  [ADRESA_VALID] Bit,
  CONSTRAINT [PK_dbo.SETRENI] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[SKLADY](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(100),
  CONSTRAINT [PK_dbo.SKLADY] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[SKOLA](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(100),
  [POZNAMKA] NText,
  [PRACOVNIK] Int,
  [UKONCENO] DateTime,
  CONSTRAINT [PK_dbo.SKOLA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[SKOLENI](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(100),
  [POZNAMKA] NText,
  [PRACOVNIK] Int,
  [UKONCENO] DateTime,
  CONSTRAINT [PK_dbo.SKOLENI] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[skupinaukonu](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(20) NOT NULL,
  CONSTRAINT [PK_dbo.skupinaukonu] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[STAT_UKONY](
  [POCET] Int,
  [CENA] Money,
  [NASMLOUVALI] Int,
  [VYUZILI] Int,
  [ID] Int NOT NULL IDENTITY,
  [UKON] Int,
  CONSTRAINT [PK_dbo.STAT_UKONY] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[STIZNOST](
  [ID] Int NOT NULL IDENTITY,
  [DATUMSTIZNOSTI] DateTime,
  [STEZOVATEL] VarChar(128) NOT NULL,
  [POPISSTIZNOSTI] VarChar(1000) NOT NULL,
  [VYRIZUJE] Int,
  [DATUMVYRIZENI] DateTime,
  [POPISVYRIZENI] VarChar(1000) NOT NULL,
  [ZPUSOBOBEZNAMENISTEZOVATELE] VarChar(128) NOT NULL,
  [OPATRENI] VarChar(1000) NOT NULL,
  [STIZNOSTPRIJAL] Int,
  [OKRSEK] Int,
  [TYP] Int NOT NULL,
  CONSTRAINT [PK_dbo.STIZNOST] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[SVATKY](
  [DATUM] DateTime,
  [NAZEV] NVarChar(30),
  [ID] Int NOT NULL IDENTITY,
  CONSTRAINT [PK_dbo.SVATKY] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[TANKOVANI](
  [ID] Int NOT NULL IDENTITY,
  [DATUM] DateTime NOT NULL,
  [AUTO] Int NOT NULL,
  [KC] Money,
  [LITRU] Money,
  [TACHOMETR] Int NOT NULL,
  [PRACOVNIK] Int,
  CONSTRAINT [PK_dbo.TANKOVANI] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[TEST_CINNOST](
  [ID] Int NOT NULL IDENTITY,
  [TYP] VarChar(4) NOT NULL,
  [PORADI] Int NOT NULL,
  [CINNOST] VarChar(20) NOT NULL,
  [PROVEDENI] VarChar(60) NOT NULL,
  [BODY] SmallInt NOT NULL,
  CONSTRAINT [PK_dbo.TEST_CINNOST] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[TEST_HODNOCENI](
  [ID] Int NOT NULL IDENTITY,
  [TEST_KLIENT] Int NOT NULL,
  [TEST_CINNOST] Int NOT NULL,
  [TEXT] VarChar(100) NOT NULL,
  CONSTRAINT [PK_dbo.TEST_HODNOCENI] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[TEST_KLIENT](
  [ID] Int NOT NULL IDENTITY,
  [KLIENT] Int NOT NULL,
  [DATUM] DateTime NOT NULL,
  [TEXT] VarChar(100) NOT NULL,
  [DELETED] Bit NOT NULL,
  [TYP] VarChar(4) NOT NULL,
  [VYPLNI_BODY_UZIVATEL] Bit NOT NULL,
  [VYPLNI_TEST_UZIVATEL] Bit NOT NULL,
  [BODY_UZIVATEL] Int NOT NULL,
  [OKRSEK] Int NOT NULL,
  CONSTRAINT [PK_dbo.TEST_KLIENT] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[TRASY](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] NVarChar(30),
  [POZNAMKA] NText,
  [SKUPINA] NVarChar(128),
  [VIKENDOVA] Bit NOT NULL,
  [ZKRATKA] NVarChar(5),
  [BARVA] Int,
  CONSTRAINT [PK_dbo.TRASY] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[TYPBYTU](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] NVarChar(30),
  CONSTRAINT [PK_dbo.TYPBYTU] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[TYPKLIENTA](
  [id] Int,
  [NAZEV] VarChar(45)
  )
GO
CREATE TABLE [dbo].[TYPKONTAKTU](
  [ID] Int,
  [NAZEV] NVarChar(50)
  )
GO
CREATE TABLE [dbo].[TYPPECE](
  [NAZEV] NVarChar(50),
  [ID] Int
  )
GO
CREATE TABLE [dbo].[TYPYZAMKU](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(50),
  CONSTRAINT [PK_dbo.TYPYZAMKU] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[UKON](
  [BEZNACENA] Money,
  [CENAOBEDA] Money,
  [CISLO] Int,
  [ID] Int NOT NULL IDENTITY,
  [JEDNOTKA] NVarChar(10),
  [LIMITCENA] Money,
  [NAZEV] VarChar(150),
  [OBEDOVY] Bit NOT NULL,
  [POUZELENKA] Bit NOT NULL,
  [ROZVOZSOLO] Bit NOT NULL,
  [ZKRATKA] NVarChar(8),
  [JEDNOTKA_NA_STVRZENCE] VarChar(50),
  [CAS] SmallInt,
  [SLEVADVOJICIKC] SmallMoney,
  [OBED_NA_STVRZENCE] VarChar(50) NOT NULL,
  [FAKULTATIVNI] Bit NOT NULL,
  [SKUPINAUKONU] Int NOT NULL,
  [DOTACE] Money,
  [BARVA] Int,
  [stravovaci] AS ([obedovy]),
  [VYHLASKOVA_KATEGORIE] Int,
  [FORMA] Int NOT NULL,
  [PRINT_BARCODE] Bit NOT NULL,
  [VYCHOZIPOCET] Money,
  [OKPFAKULTATIVNI] Int,
  [ZAHAJENI] Bit NOT NULL,
  [UKONCENI] Bit NOT NULL,
  [aktualni] Bit NOT NULL,
  [SKUPINA1] VarChar(50),
  [SKUPINA2] VarChar(50),
  CONSTRAINT [PK_dbo.UKON] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[UKON_KATEGORIE](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(100) NOT NULL,
  CONSTRAINT [PK_dbo.UKON_KATEGORIE] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[UKONCENI](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(50),
  CONSTRAINT [PK_dbo.UKONCENI] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[UKONDOKATEGORIE](
  [ID] Int NOT NULL IDENTITY,
  [UKON] Int NOT NULL,
  [KATEGORIE] Int NOT NULL,
  CONSTRAINT [PK_dbo.UKONDOKATEGORIE] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[UKONH](
  [ID] Int NOT NULL IDENTITY,
  [UKON] Int NOT NULL,
  [DATUM] DateTime NOT NULL,
  [CENA] Money NOT NULL,
  CONSTRAINT [PK_dbo.UKONH] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[UKONY](
  [1] Bit,
  [2] Bit,
  [3] Bit,
  [4] Bit,
  [5] Bit,
  [6] Bit,
  [7] Bit,
  [CAS] SmallInt,
  [CENA] Money,
  [CENAOBEDA] Money,
  [CENAPEC] Money,
  [ID] Int NOT NULL IDENTITY,
  [JENSOUCTYZAMESIC] Bit,
  [KOLIKRAT] SmallInt,
  [ROZHODNUTI] Int NOT NULL,
  [TAKEVESVATEK] Bit,
  [UKON] Int NOT NULL,
  [ZAKOLIK] SmallInt,
  [DOTACE] Money,
  [CETNOSTSLOVY] VarChar(255) NOT NULL,
  [VYCHOZIPOCET] Money,
  [VYCHOZI_PECOVATELKA] Int,
  CONSTRAINT [PK_dbo.UKONY] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[UKONYR](
  [ID] Int NOT NULL IDENTITY,
  [REVIZE] Int NOT NULL,
  [UKON] Int NOT NULL,
  [PRACOVNIK] Int,
  [CETNOST] VarChar(255) NOT NULL,
  [POPIS] Text,
  [ZPUSOBPODPORY] Text,
  [POMUCKY_UPRAVA_PROSTREDI] Text,
  [RIZIKA] Text,
  CONSTRAINT [PK_dbo.UKONYR] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[UZIVATEL_COMBO](
  [ID] Int NOT NULL IDENTITY,
  [UZIVATEL] NVarChar(128) NOT NULL,
  [FORM] VarChar(64) NOT NULL,
  [COMBO_NAME] VarChar(64) NOT NULL,
  [FILTR] VarChar(256) NOT NULL,
  [ACTIVEFILTERSTRING] VarChar(256) NOT NULL,
  CONSTRAINT [PK_dbo.UZIVATEL_COMBO] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[UZIVATEL_GRIDY](
  [ID] Int NOT NULL IDENTITY,
  [USERNAME] NVarChar(128) NOT NULL,
  [AGENDA] NVarChar(128) NOT NULL,
  [DATA] Text,
  [FILTR] VarChar(256) NOT NULL,
  CONSTRAINT [PK_dbo.UZIVATEL_GRIDY] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[UZIVATEL_POPUP](
  [ID] Int NOT NULL IDENTITY,
  [LOGIN] NVarChar(128) NOT NULL,
  [AGENDA] NVarChar(128) NOT NULL,
  [DATA] Text,
  [FILTR] VarChar(256) NOT NULL
  )
GO
CREATE TABLE [dbo].[UZIVATEL_REPORT](
  [ID] Int NOT NULL IDENTITY,
  [UZIVATEL] NVarChar(128) NOT NULL,
  [REPORT] VarChar(100) NOT NULL,
  [DATA] Text,
  [NEPTATSE] Bit NOT NULL,
  [ZAPATI] Bit NOT NULL,
  [BARVIT_RADKY] Bit NOT NULL,
  CONSTRAINT [PK_dbo.UZIVATEL_REPORT] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[V_DATE](
  [VAL] DateTime NOT NULL
  )
GO
CREATE TABLE [dbo].[VELBYTU](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] NVarChar(15),
  CONSTRAINT [PK_dbo.VELBYTU] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[VersionTracking](
  [ID] Int NOT NULL IDENTITY,
  [Verze] SmallInt,
  [Datum] DateTime
  )
GO
CREATE TABLE [dbo].[VersionTracking4](
  [ID] Int NOT NULL IDENTITY,
  [Verze] SmallInt,
  [Datum] DateTime
  )
GO
CREATE TABLE [dbo].[VYHLASKOVA_KATEGORIE](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] NVarChar(128) NOT NULL,
  CONSTRAINT [PK_dbo.VYHLASKOVA_KATEGORIE] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[VZDELAVANI](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(128) NOT NULL,
  [FORMA] Int NOT NULL,
  [STAV] SmallInt,
  [DATUM] DateTime NOT NULL,
  [VZDELAVATEL] VarChar(255) NOT NULL,
  [POPIS] NText NOT NULL,
  [CIL_SKUPINA] NText NOT NULL,
  [POZNAMKA] NText NOT NULL,
  [CENA] Money NOT NULL,
  [CENA_AKCE] Bit NOT NULL,
  [KREDITY] SmallInt NOT NULL,
  [DNY] Int NOT NULL,
  [HODINY] Decimal(9,2) NOT NULL,
  [AKREDITACE] VarChar(50) NOT NULL,
  CONSTRAINT [PK_dbo.VZDELAVANI] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[VZDELAVANI_PRACOVNIK](
  [ID] Int NOT NULL IDENTITY,
  [VZDELAVANI] Int NOT NULL,
  [PRACOVNIK] Int NOT NULL,
  CONSTRAINT [PK_dbo.VZDELAVANI_PRACOVNIK] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[VZORY](
  [KOD] NVarChar(2),
  [NAZEV] NVarChar(50),
  [VZOR] NText
  )
GO
CREATE TABLE [dbo].[XKLIENT](
  [MESIC] NVarChar(5),
  [NAZEV] NVarChar(30),
  [OKRSEK] Int,
  [PLATICICH] Int,
  [POCET] Int
  )
GO
CREATE TABLE [dbo].[XPLACENI](
  [ID] Int NOT NULL IDENTITY,
  [PLACENI] NVarChar(25)
  )
GO
CREATE TABLE [dbo].[ZASTUPCE](
  [ID] Int NOT NULL IDENTITY,
  [JMENO] NVarChar(15),
  [KLIENT] Int,
  [MESTO] NVarChar(50),
  [POZNAMKA] NText,
  [PRIJMENI] NVarChar(20),
  [PSC] NVarChar(5),
  [RODNE] NVarChar(13),
  [ULICE] NVarChar(40),
  CONSTRAINT [PK_dbo.ZASTUPCE] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[ZAVISLOST](
  [ID] Int NOT NULL IDENTITY,
  [KLIENT] Int NOT NULL,
  [DATUM] DateTime NOT NULL,
  [STUPEN] Int NOT NULL,
  [VYJIMKA] Bit NOT NULL,
  CONSTRAINT [PK_dbo.ZAVISLOST] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[ZBOZI](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(50) NOT NULL,
  [CENA] Money,
  [JEDNOTKA] VarChar(5),
  [KOD] VarChar(10),
  [PUJCOVNE] SmallMoney,
  CONSTRAINT [PK_dbo.ZBOZI] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[ZDRAVOTNIPROHLIDKA](
  [ID] Int NOT NULL IDENTITY,
  [PRACOVNIK] Int,
  [DATUM] DateTime NOT NULL,
  [HOTOVO] Bit NOT NULL,
  CONSTRAINT [PK_dbo.ZDRAVOTNIPROHLIDKA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[ZdrojKontaktu](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(100) NOT NULL,
  CONSTRAINT [PK_dbo.ZdrojKontaktu] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[ZENTETRO](
  [ID] Int NOT NULL IDENTITY,
  [ICO] Int,
  [IDENTIFIKATORSLUZBY] Int,
  [OKPSLUZBA] Int,
  [ULICE] VarChar(50),
  [MESTO] VarChar(50),
  [PSC] VarChar(5),
  [LAT] Float,
  [LNG] Float,
  [ADRESA_VALID] Bit,
  CONSTRAINT [PK_dbo.ZENTETRO] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[ZMDOMACNOST](
  [CASTKA] SmallInt,
  [POCET] TinyInt,
  [ID] Int NOT NULL IDENTITY,
  CONSTRAINT [PK_dbo.ZMDOMACNOST] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[ZMVYZIVA](
  [CASTKA] SmallInt,
  [DOLNI] TinyInt,
  [HORNI] TinyInt,
  [ID] Int NOT NULL IDENTITY,
  CONSTRAINT [PK_dbo.ZMVYZIVA] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[ZPUSOBPLACENI](
  [NAZEV] NVarChar(30),
  [RSABLONA] Int,
  [TEXT] NText,
  [ID] Int NOT NULL IDENTITY,
  CONSTRAINT [PK_dbo.ZPUSOBPLACENI] PRIMARY KEY ([ID])
  )
GO
CREATE TABLE [dbo].[ZTPTP](
  [ID] Int NOT NULL IDENTITY,
  [NAZEV] VarChar(10),
  CONSTRAINT [PK_dbo.ZTPTP] PRIMARY KEY ([ID])
  )
GO
CREATE VIEW [dbo].[vwAktualniUkony] AS
SELECT K.ID AS ID, K.PRAJM AS PRAJM, U.ID AS UKONID, U.NAZEV AS NAZEV, Y.CENA AS CENA, U.JEDNOTKA AS JEDNOTKA, Y.CETNOSTSLOVY AS CETNOST
FROM KLIENT K
  INNER JOIN ROZHODNUTI R ON R.ID = K.ROZHODNUTI
  INNER JOIN UKONY Y ON Y.ROZHODNUTI = R.ID
  INNER JOIN UKON U ON U.ID = Y.UKON
GO
CREATE VIEW [dbo].[vwAktualniUkonyFulltext] AS
SELECT CAST(NULL AS Int) AS [ID],
  CAST(NULL AS Int) AS [UKON_ID],
  CAST(NULL AS Int) AS [KLIENT_ID],
  CAST(NULL AS Int) AS [ROZHODNUTI_ID],
  CAST(NULL AS NVarChar(187)) AS [KLIENT_UKON]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwAktualniUkonySeStravou] AS
SELECT K.ID AS ID, K.PRAJM AS PRAJM, U.ID AS UKONID, U.NAZEV AS NAZEV, Y.CENA AS CENA, U.JEDNOTKA AS JEDNOTKA, Y.CENAOBEDA AS CENAOBEDA, Y.CETNOSTSLOVY AS CETNOST
FROM KLIENT K
  INNER JOIN ROZHODNUTI R ON R.ID = K.ROZHODNUTI
  INNER JOIN UKONY Y ON Y.ROZHODNUTI = R.ID
  INNER JOIN UKON U ON U.ID = Y.UKON
GO
CREATE VIEW [dbo].[vwInterval] AS
-- Each dated contract (not an end of care, typ 4) holds from its start until its own end date, the day before the client's next
-- contract starts or the day an end of care is dated, whichever comes first; without either until 31.12.9999.
SELECT R.ID AS id, R.KLIENT AS klient, R.DZAHAJENI AS dzahajeni, R.DUKONCENI AS dukonceni, R.TYP AS typ
FROM ROZHODNUTI R
WHERE R.DZAHAJENI IS NOT NULL AND ISNULL(R.TYP, 0) <> 4 AND R.DUKONCENI IS NOT NULL
  AND NOT EXISTS (SELECT N.ID FROM ROZHODNUTI N WHERE N.KLIENT = R.KLIENT AND N.DZAHAJENI > R.DZAHAJENI
    AND CASE WHEN N.TYP = 4 THEN N.DZAHAJENI ELSE DATEADD(day, -1, N.DZAHAJENI) END < R.DUKONCENI)
UNION ALL
SELECT R.ID, R.KLIENT, R.DZAHAJENI,
  ISNULL((SELECT MIN(CASE WHEN N.TYP = 4 THEN N.DZAHAJENI ELSE DATEADD(day, -1, N.DZAHAJENI) END) FROM ROZHODNUTI N
    WHERE N.KLIENT = R.KLIENT AND N.DZAHAJENI > R.DZAHAJENI), CONVERT(datetime, '99991231')),
  R.TYP
FROM ROZHODNUTI R
WHERE R.DZAHAJENI IS NOT NULL AND ISNULL(R.TYP, 0) <> 4
  AND (R.DUKONCENI IS NULL OR EXISTS (SELECT N.ID FROM ROZHODNUTI N WHERE N.KLIENT = R.KLIENT AND N.DZAHAJENI > R.DZAHAJENI
    AND CASE WHEN N.TYP = 4 THEN N.DZAHAJENI ELSE DATEADD(day, -1, N.DZAHAJENI) END < R.DUKONCENI))
GO
CREATE VIEW [dbo].[vwIntervalAktivni] AS
-- The contracts in force today, one per client.
SELECT R.ID AS ID, R.KLIENT AS KLIENT, R.DZAHAJENI AS DZAHAJENI, R.DUKONCENI AS dukonceni, R.TYP AS typ
FROM vwInterval I
  INNER JOIN ROZHODNUTI R ON R.ID = I.id
WHERE I.dzahajeni <= GETDATE() AND I.dukonceni > DATEADD(day, -1, GETDATE())
GO
CREATE VIEW [dbo].[vwKlientSkupina1] AS
SELECT DISTINCT SKUPINA1 FROM KLIENT WHERE SKUPINA1 IS NOT NULL AND SKUPINA1 <> ''
GO
CREATE VIEW [dbo].[vwKlientSkupina2] AS
SELECT DISTINCT SKUPINA2 FROM KLIENT WHERE SKUPINA2 IS NOT NULL AND SKUPINA2 <> ''
GO
CREATE VIEW [dbo].[vwKontrolaOdbery] AS
SELECT CAST(NULL AS Int) AS [ID],
  CAST(NULL AS Int) AS [KONTROLA],
  CAST(NULL AS NVarChar(128)) AS [UZIVATEL],
  CAST(NULL AS Bit) AS [PRECTENO],
  CAST(NULL AS DateTime) AS [PRECTENO_KDY],
  CAST(NULL AS VarChar(30)) AS [PRECTENO_KDE],
  CAST(NULL AS Bit) AS [HVEZDICKA]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwKontrolySkupina1] AS
SELECT DISTINCT SKUPINA1 FROM KONTROLA WHERE SKUPINA1 <> ''
GO
CREATE VIEW [dbo].[vwKontrolySkupina2] AS
SELECT DISTINCT SKUPINA2 FROM KONTROLA WHERE SKUPINA2 <> ''
GO
CREATE VIEW [dbo].[vwMsgOdbery] AS
SELECT ID, UDALOST, UZIVATEL, SEVERITY, PRECTENO, PRECTENO_KDY, PRECTENO_KDE, HVEZDICKA, NOTIFIKACE
FROM MSG_ODBER
WHERE DELETED = 0
GO
CREATE VIEW [dbo].[vwMsgUdalosti] AS
SELECT ID, DATUM_VYTVORENI, DATUM_UDALOSTI, ZAVAZNOST, SKUPINA1, SKUPINA2, ORIGIN, ORIGINATOR, PREDMET, BODY
FROM MSG_UDALOST
WHERE DELETED = 0
GO
CREATE VIEW [dbo].[vwMsgUdalostiSkupina1] AS
SELECT DISTINCT SKUPINA1 FROM MSG_UDALOST WHERE SKUPINA1 IS NOT NULL AND SKUPINA1 <> ''
GO
CREATE VIEW [dbo].[vwMsgUdalostiSkupina2] AS
SELECT DISTINCT SKUPINA2 FROM MSG_UDALOST WHERE SKUPINA2 IS NOT NULL AND SKUPINA2 <> ''
GO
CREATE VIEW [dbo].[vwNeodpracPoDnech] AS
SELECT CAST(NULL AS Int) AS [PRACOVNIK],
  CAST(NULL AS DateTime) AS [DENOD],
  CAST(NULL AS DateTime) AS [DATUMOD],
  CAST(NULL AS DateTime) AS [DATUMDO],
  CAST(NULL AS VarChar(50)) AS [DUVOD]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwOdhady] AS
SELECT CAST(NULL AS Int) AS [ID],
  CAST(NULL AS NVarChar(36)) AS [PRAJM],
  CAST(NULL AS VarChar(150)) AS [NAZEV],
  CAST(NULL AS NVarChar(10)) AS [JEDNOTKA],
  CAST(NULL AS SmallInt) AS [CAS]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwOdpracNeodpracCastecna] AS
SELECT CAST(NULL AS Int) AS [PRACOVNIK],
  CAST(NULL AS DateTime) AS [DATUMOD],
  CAST(NULL AS DateTime) AS [DATUMDO],
  CAST(NULL AS VarChar(255)) AS [POZNAMKA]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwOdpracNeodpracCastecnaPoDnech] AS
SELECT CAST(NULL AS Int) AS [PRACOVNIK],
  CAST(NULL AS DateTime) AS [DENOD],
  CAST(NULL AS DateTime) AS [DATUMOD],
  CAST(NULL AS DateTime) AS [DATUMDO],
  CAST(NULL AS VarChar(255)) AS [POZNAMKA]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwOdpracNeodpracCelodenni] AS
SELECT CAST(NULL AS Int) AS [ID],
  CAST(NULL AS Int) AS [PRACOVNIK],
  CAST(NULL AS DateTime) AS [DATUMOD],
  CAST(NULL AS DateTime) AS [DATUMDO],
  CAST(NULL AS VarChar(255)) AS [POZNAMKA],
  CAST(NULL AS DateTime) AS [DENOD]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwPece2010] AS
SELECT CAST(NULL AS Int) AS [klient],
  CAST(NULL AS DateTime) AS [datum],
  CAST(NULL AS SmallMoney) AS [POCET],
  CAST(NULL AS NVarChar(10)) AS [jednotka],
  CAST(NULL AS Int) AS [FORMA],
  CAST(NULL AS VarChar(150)) AS [NAZEV],
  CAST(NULL AS Bit) AS [FAKULTATIVNI],
  CAST(NULL AS Int) AS [VYHLASKOVA_KATEGORIE],
  CAST(NULL AS Int) AS [jezdarma],
  CAST(NULL AS Bit) AS [OBEDOVY]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwPece2011] AS
SELECT CAST(NULL AS Int) AS [klient],
  CAST(NULL AS DateTime) AS [datum],
  CAST(NULL AS SmallMoney) AS [POCET],
  CAST(NULL AS NVarChar(10)) AS [jednotka],
  CAST(NULL AS Int) AS [FORMA],
  CAST(NULL AS VarChar(150)) AS [NAZEV],
  CAST(NULL AS Bit) AS [FAKULTATIVNI],
  CAST(NULL AS Int) AS [VYHLASKOVA_KATEGORIE],
  CAST(NULL AS Int) AS [jezdarma],
  CAST(NULL AS Bit) AS [OBEDOVY]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwPece2012] AS
SELECT CAST(NULL AS Int) AS [klient],
  CAST(NULL AS DateTime) AS [datum],
  CAST(NULL AS SmallMoney) AS [POCET],
  CAST(NULL AS NVarChar(10)) AS [jednotka],
  CAST(NULL AS Int) AS [FORMA],
  CAST(NULL AS VarChar(150)) AS [NAZEV],
  CAST(NULL AS Bit) AS [FAKULTATIVNI],
  CAST(NULL AS Int) AS [VYHLASKOVA_KATEGORIE],
  CAST(NULL AS Int) AS [jezdarma],
  CAST(NULL AS Bit) AS [OBEDOVY]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwPece2013] AS
SELECT CAST(NULL AS Int) AS [klient],
  CAST(NULL AS DateTime) AS [datum],
  CAST(NULL AS SmallMoney) AS [POCET],
  CAST(NULL AS NVarChar(10)) AS [jednotka],
  CAST(NULL AS Int) AS [FORMA],
  CAST(NULL AS VarChar(150)) AS [NAZEV],
  CAST(NULL AS Bit) AS [FAKULTATIVNI],
  CAST(NULL AS Int) AS [VYHLASKOVA_KATEGORIE],
  CAST(NULL AS Int) AS [jezdarma],
  CAST(NULL AS Bit) AS [OBEDOVY]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwPece2014] AS
SELECT CAST(NULL AS Int) AS [klient],
  CAST(NULL AS DateTime) AS [datum],
  CAST(NULL AS SmallMoney) AS [POCET],
  CAST(NULL AS NVarChar(10)) AS [jednotka],
  CAST(NULL AS Int) AS [FORMA],
  CAST(NULL AS VarChar(150)) AS [NAZEV],
  CAST(NULL AS Bit) AS [FAKULTATIVNI],
  CAST(NULL AS Int) AS [VYHLASKOVA_KATEGORIE],
  CAST(NULL AS Int) AS [jezdarma],
  CAST(NULL AS Bit) AS [OBEDOVY]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwPece2015] AS
SELECT CAST(NULL AS Int) AS [klient],
  CAST(NULL AS DateTime) AS [datum],
  CAST(NULL AS SmallMoney) AS [POCET],
  CAST(NULL AS NVarChar(10)) AS [jednotka],
  CAST(NULL AS Int) AS [FORMA],
  CAST(NULL AS VarChar(150)) AS [NAZEV],
  CAST(NULL AS Bit) AS [FAKULTATIVNI],
  CAST(NULL AS Int) AS [VYHLASKOVA_KATEGORIE],
  CAST(NULL AS Int) AS [jezdarma],
  CAST(NULL AS Bit) AS [OBEDOVY]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwPece2016] AS
SELECT CAST(NULL AS Int) AS [klient],
  CAST(NULL AS DateTime) AS [datum],
  CAST(NULL AS SmallMoney) AS [POCET],
  CAST(NULL AS NVarChar(10)) AS [jednotka],
  CAST(NULL AS Int) AS [FORMA],
  CAST(NULL AS VarChar(150)) AS [NAZEV],
  CAST(NULL AS Bit) AS [FAKULTATIVNI],
  CAST(NULL AS Int) AS [VYHLASKOVA_KATEGORIE],
  CAST(NULL AS Int) AS [jezdarma],
  CAST(NULL AS Bit) AS [OBEDOVY]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwPece2017] AS
SELECT CAST(NULL AS Int) AS [klient],
  CAST(NULL AS DateTime) AS [datum],
  CAST(NULL AS SmallMoney) AS [POCET],
  CAST(NULL AS NVarChar(10)) AS [jednotka],
  CAST(NULL AS Int) AS [FORMA],
  CAST(NULL AS VarChar(150)) AS [NAZEV],
  CAST(NULL AS Bit) AS [FAKULTATIVNI],
  CAST(NULL AS Int) AS [VYHLASKOVA_KATEGORIE],
  CAST(NULL AS Int) AS [jezdarma],
  CAST(NULL AS Bit) AS [OBEDOVY]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwPece2018] AS
SELECT CAST(NULL AS Int) AS [klient],
  CAST(NULL AS DateTime) AS [datum],
  CAST(NULL AS SmallMoney) AS [POCET],
  CAST(NULL AS NVarChar(10)) AS [jednotka],
  CAST(NULL AS Int) AS [FORMA],
  CAST(NULL AS VarChar(150)) AS [NAZEV],
  CAST(NULL AS Bit) AS [FAKULTATIVNI],
  CAST(NULL AS Int) AS [VYHLASKOVA_KATEGORIE],
  CAST(NULL AS Int) AS [jezdarma],
  CAST(NULL AS Bit) AS [OBEDOVY]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwPece2019] AS
SELECT CAST(NULL AS Int) AS [klient],
  CAST(NULL AS DateTime) AS [datum],
  CAST(NULL AS SmallMoney) AS [POCET],
  CAST(NULL AS NVarChar(10)) AS [jednotka],
  CAST(NULL AS Int) AS [FORMA],
  CAST(NULL AS VarChar(150)) AS [NAZEV],
  CAST(NULL AS Bit) AS [FAKULTATIVNI],
  CAST(NULL AS Int) AS [VYHLASKOVA_KATEGORIE],
  CAST(NULL AS Int) AS [jezdarma],
  CAST(NULL AS Bit) AS [OBEDOVY]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwPece2020] AS
SELECT CAST(NULL AS Int) AS [klient],
  CAST(NULL AS DateTime) AS [datum],
  CAST(NULL AS SmallMoney) AS [POCET],
  CAST(NULL AS NVarChar(10)) AS [jednotka],
  CAST(NULL AS Int) AS [FORMA],
  CAST(NULL AS VarChar(150)) AS [NAZEV],
  CAST(NULL AS Bit) AS [FAKULTATIVNI],
  CAST(NULL AS Int) AS [VYHLASKOVA_KATEGORIE],
  CAST(NULL AS Int) AS [jezdarma],
  CAST(NULL AS Bit) AS [OBEDOVY]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwPlanPrace] AS
SELECT CAST(NULL AS Int) AS [id],
  CAST(NULL AS DateTime) AS [datum],
  CAST(NULL AS Int) AS [klientid],
  CAST(NULL AS NVarChar(36)) AS [klient],
  CAST(NULL AS VarChar(150)) AS [ukon],
  CAST(NULL AS Int) AS [pracovnik],
  CAST(NULL AS DateTime) AS [casod],
  CAST(NULL AS DateTime) AS [casdo],
  CAST(NULL AS Money) AS [pocet],
  CAST(NULL AS VarChar(255)) AS [poznamka]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwPracovniFormy] AS
SELECT 1 AS ID, 'hlavní pracovní poměr' AS FORMA, 1 AS OK_KOD
UNION ALL SELECT 2, 'dohoda o pracovní činnosti', 2
UNION ALL SELECT 3, 'dohoda o provedení práce', 3
UNION ALL SELECT 4, 'jiná forma', 4
GO
CREATE VIEW [dbo].[vwPRACOVNIKSkupina1] AS
SELECT DISTINCT SKUPINA1 FROM PRACOVNIK WHERE SKUPINA1 IS NOT NULL AND SKUPINA1 <> ''
GO
CREATE VIEW [dbo].[vwPRACOVNIKSkupina2] AS
SELECT DISTINCT SKUPINA2 FROM PRACOVNIK WHERE SKUPINA2 IS NOT NULL AND SKUPINA2 <> ''
GO
CREATE VIEW [dbo].[vwPrevodky] AS
SELECT CAST(NULL AS Int) AS [ID],
  CAST(NULL AS NVarChar(36)) AS [Klient],
  CAST(NULL AS SmallDateTime) AS [Datum],
  CAST(NULL AS VarChar(10)) AS [Doklad],
  CAST(NULL AS Money) AS [Hodnota věcí],
  CAST(NULL AS Money) AS [Půjčovné],
  CAST(NULL AS VarChar(80)) AS [Popis],
  CAST(NULL AS Int) AS [Číslo],
  CAST(NULL AS Int) AS [Rok]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwPrijemky] AS
SELECT CAST(NULL AS VarChar(10)) AS [Doklad],
  CAST(NULL AS SmallDateTime) AS [Datum],
  CAST(NULL AS VarChar(80)) AS [Od koho],
  CAST(NULL AS VarChar(100)) AS [Sklad],
  CAST(NULL AS Money) AS [Celková cena],
  CAST(NULL AS Int) AS [Číslo],
  CAST(NULL AS Int) AS [Rok]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwPrvniRevize] AS
SELECT R.KLIENT AS ID,
  (SELECT TOP 1 F.ID FROM revize F WHERE F.KLIENT = R.KLIENT ORDER BY F.DATUM, F.ID) AS prvnirevize
FROM revize R
GROUP BY R.KLIENT
GO
CREATE VIEW [dbo].[vwSearchKlient] AS
SELECT ID AS id, PRAJM FROM KLIENT
GO
CREATE VIEW [dbo].[vwSetreniVysledky] AS
SELECT CAST(NULL AS VarChar(50)) AS [VYSLEDEK]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwStatistika] AS
SELECT CAST(NULL AS Int) AS [ID],
  CAST(NULL AS NVarChar(36)) AS [PRAJM],
  CAST(NULL AS Int) AS [OSCIS],
  CAST(NULL AS Int) AS [OKRSEK],
  CAST(NULL AS Int) AS [DONATOR],
  CAST(NULL AS DateTime) AS [DATUMOD],
  CAST(NULL AS DateTime) AS [DATUMDO]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwStiznostiTyp] AS
SELECT 1 AS ID, 'stížnost' AS NAZEV
UNION ALL SELECT 2, 'podnět'
UNION ALL SELECT 3, 'připomínka'
GO
CREATE VIEW [dbo].[vwTankovani] AS
SELECT CAST(NULL AS Int) AS [ID],
  CAST(NULL AS DateTime) AS [DATUM],
  CAST(NULL AS Int) AS [AUTO_ID],
  CAST(NULL AS VarChar(31)) AS [AUTO],
  CAST(NULL AS VarChar(10)) AS [PALIVO],
  CAST(NULL AS Money) AS [KC],
  CAST(NULL AS Money) AS [LITRU],
  CAST(NULL AS Money) AS [CENA1LITRU],
  CAST(NULL AS Int) AS [VZDALENOST],
  CAST(NULL AS Int) AS [TACHOMETR],
  CAST(NULL AS NVarChar(36)) AS [PRACOVNIK],
  CAST(NULL AS Money) AS [SPOTREBA]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwTEST_KLIENT] AS
SELECT ID, KLIENT, DATUM, TEXT, TYP, VYPLNI_BODY_UZIVATEL, VYPLNI_TEST_UZIVATEL, BODY_UZIVATEL, BODY_UZIVATEL AS CELK_BODY, OKRSEK
FROM TEST_KLIENT
WHERE DELETED = 0
GO
CREATE VIEW [dbo].[vwUkoncenaRozhodnuti] AS
SELECT CAST(NULL AS Int) AS [id],
  CAST(NULL AS Int) AS [klient]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwUkonSkupina1] AS
SELECT DISTINCT SKUPINA1 FROM UKON WHERE SKUPINA1 IS NOT NULL AND SKUPINA1 <> ''
GO
CREATE VIEW [dbo].[vwUkonSkupina2] AS
SELECT DISTINCT SKUPINA2 FROM UKON WHERE SKUPINA2 IS NOT NULL AND SKUPINA2 <> ''
GO
CREATE VIEW [dbo].[vwVychoziKontakt] AS
SELECT ID, JMENO, KLIENT, MESTO, MOBIL, PRIJMENI, PSC, TEL2, TELEFON, TEXT, TYPKONTAKTU, ULICE, VZTAH, JEVYCHOZI
FROM KONTAKT
WHERE JEVYCHOZI = 1
GO
CREATE VIEW [dbo].[vwVydejky] AS
SELECT CAST(NULL AS VarChar(10)) AS [Doklad],
  CAST(NULL AS SmallDateTime) AS [Datum],
  CAST(NULL AS VarChar(80)) AS [Komu],
  CAST(NULL AS VarChar(100)) AS [Sklad],
  CAST(NULL AS Money) AS [Celková cena],
  CAST(NULL AS Int) AS [Číslo],
  CAST(NULL AS Int) AS [Rok]
WHERE 1 = 0
GO
CREATE VIEW [dbo].[vwVzdelani] AS
SELECT 1 AS ID, 'základní' AS VZDELANI
UNION ALL SELECT 2, 'vyučen' 
UNION ALL SELECT 3, 'střední s maturitou'
UNION ALL SELECT 4, 'vyšší odborné'
UNION ALL SELECT 5, 'vysokoškolské'
GO
CREATE VIEW [dbo].[vwVzdelavaciAktivityFormy] AS
SELECT 1 AS ID, 'školicí akce' AS FORMA, 1 AS KOD
UNION ALL SELECT 2, 'stáž', 2
UNION ALL SELECT 3, 'konference', 3
GO
CREATE VIEW [dbo].[vwVzdelavaciAktivityStav] AS
SELECT 1 AS ID, 'plánovaná' AS STAV
UNION ALL SELECT 2, 'proběhlá'
UNION ALL SELECT 3, 'zrušená'
GO
CREATE VIEW [dbo].[vwZPUSOBOBEZNAMENISTEZOVATELE] AS
SELECT CAST(NULL AS VarChar(128)) AS [NAZEV]
WHERE 1 = 0
GO
