-- The live database Neptunus.mdb as SQLite: the 28 tables that Form49 empties at year end, and
-- the users in Användare. No rows.
CREATE TABLE [Almanacka] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Lärare/rektor] TEXT,
    [Datum] DATETIME,
    [Klockan] INTEGER,
    [Plats] TEXT,
    [ärende] TEXT,
    [Sal] TEXT
);
CREATE TABLE [AVmedia] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Lärare] TEXT,
    [Mediatyp] TEXT,
    [Titel] TEXT,
    [Författare] TEXT,
    [Förfallodag] DATETIME
);
CREATE TABLE [Betyg] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [Hemadresser] (
    [Löpnumer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Lärare] TEXT,
    [Gatuadress] TEXT,
    [Postnummer] TEXT,
    [Ort] TEXT,
    [Hemtelefon] TEXT,
    [Mobil] TEXT,
    [Telefon arb] TEXT,
    [Skola] TEXT
);
CREATE TABLE [Informationer] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [Inpasseringskort] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Lärare] TEXT,
    [Kortnummer] INTEGER,
    [Lokal/sal] TEXT,
    [Skola/enhet] TEXT,
    [Återlämnad] BIT
);
CREATE TABLE [Kaffebröd] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [Kassa] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Lärare] TEXT,
    [Kontanter] INTEGER,
    [Dokument] TEXT,
    [Ärende] TEXT,
    [Övrigt] TEXT
);
CREATE TABLE [Matkuponger] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [Nycklar] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [Parkering] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Innehavare] TEXT,
    [Betalt] INTEGER,
    [P-plats nr] INTEGER,
    [Kö 1] TEXT,
    [Kö 2] TEXT,
    [Kö 3] TEXT
);
CREATE TABLE [Pedagogisklunch] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Lärare] TEXT,
    [Antal] INTEGER,
    [Kupongtyp] TEXT,
    [Matsal/skola] TEXT
);
CREATE TABLE [Personuppgifter] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [Telefonnummer] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Lärare/elev/rektor] TEXT,
    [Hemtelefon] TEXT,
    [Mobil] TEXT,
    [Arbete] TEXT,
    [Skoltelefon] TEXT
);
CREATE TABLE [Utlånat] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Elev/lärare] TEXT,
    [Utlånat] TEXT,
    [Datum] DATETIME,
    [Återställt] DATETIME,
    [Emmotagetav] TEXT
);
CREATE TABLE [Utvecklingssamtal ÅK 7] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Elev] TEXT,
    [Lärare] TEXT,
    [Förälder 1] TEXT,
    [Förälder 2] TEXT,
    [Att diskutera 1] TEXT,
    [Att diskutera 2] TEXT,
    [Att diskutera 3] TEXT,
    [Att diskutera 4] TEXT,
    [Att diskutera 5] TEXT,
    [Överenskommet 1] TEXT,
    [Överenskommet 2] TEXT,
    [Överenskommet 3] TEXT,
    [Överenskommet 4] TEXT,
    [Överenskommet 5] TEXT
);
CREATE TABLE [Utvecklingssamtal ÅK 8] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Elev] TEXT,
    [Lärare] TEXT,
    [Förälder 1] TEXT,
    [Förälder 2] TEXT,
    [Att diskutera 1] TEXT,
    [Att diskutera 2] TEXT,
    [Att diskutera 3] TEXT,
    [Att diskutera 4] TEXT,
    [Att diskutera 5] TEXT,
    [Överenskommet 1] TEXT,
    [Överenskommet 2] TEXT,
    [Överenskommet 3] TEXT,
    [Överenskommet 4] TEXT,
    [Överenskommet 5] TEXT
);
CREATE TABLE [Utvecklingssamtal ÅK 9] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Elev] TEXT,
    [Lärare] TEXT,
    [Förälder 1] TEXT,
    [Förälder 2] TEXT,
    [Att diskutera 1] TEXT,
    [Att diskutera 2] TEXT,
    [Att diskutera 3] TEXT,
    [Att diskutera 4] TEXT,
    [Att diskutera 5] TEXT,
    [Överenskommet 1] TEXT,
    [Överenskommet 2] TEXT,
    [Överenskommet 3] TEXT,
    [Överenskommet 4] TEXT,
    [Överenskommet 5] TEXT
);
CREATE TABLE [Vikarier] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Vikarie] TEXT,
    [Adress] TEXT,
    [Postnummer] TEXT,
    [Ort] TEXT,
    [Telefon] TEXT,
    [Datumfrån] DATETIME,
    [Datumtill] DATETIME,
    [Undervisningstimmar] INTEGER,
    [Förberedelse] INTEGER,
    [Övrigt] TEXT
);
CREATE TABLE [Vikariertj] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Vikarie] TEXT,
    [Ämne] TEXT,
    [Undervisninstid] INTEGER,
    [Förberedelsetid] INTEGER,
    [Datumfrån1] DATETIME,
    [Datumtill1] DATETIME,
    [Datumfrån2] DATETIME,
    [Datumtill2] DATETIME,
    [Arbetsgivare] TEXT,
    [Övrigt] TEXT
);
CREATE TABLE [ÅK 7 - prov] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Ämne] TEXT,
    [Lärare] TEXT,
    [Elev] TEXT,
    [Resultat prov 1] TEXT,
    [Resultat prov 2] TEXT,
    [Resultat prov 3] TEXT,
    [Resultat prov 4] TEXT,
    [Resultat prov 5] TEXT
);
CREATE TABLE [ÅK 8 - prov] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Ämne] TEXT,
    [Lärare] TEXT,
    [Elev] TEXT,
    [Resultat prov 1] TEXT,
    [Resultat prov 2] TEXT,
    [Resultat prov 3] TEXT,
    [Resultat prov 4] TEXT,
    [Resultat prov 5] TEXT
);
CREATE TABLE [ÅK 9 - prov] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Ämne] TEXT,
    [Lärare] TEXT,
    [Elev] TEXT,
    [Resultat prov 1] TEXT,
    [Resultat prov 2] TEXT,
    [Resultat prov 3] TEXT,
    [Resultat prov 4] TEXT,
    [Resultat prov 5] TEXT
);
CREATE TABLE [Ämnesval] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Elev] TEXT,
    [Klass] TEXT,
    [Ämnesval1] TEXT,
    [Ämnesval2] TEXT,
    [Ämnesval3] TEXT,
    [Ämnesval4] TEXT,
    [Ämnesval5] TEXT
);
CREATE TABLE [Ämnesval ÅK 6] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [Ämnesval ÅK 7] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [Ämnesval ÅK 8] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [Ämnesval ÅK 9] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT
);
CREATE TABLE [Användare] (
    [Löpnummer] INTEGER PRIMARY KEY AUTOINCREMENT,
    [Användare] TEXT,
    [Lösen] TEXT,
    [Nivå] TEXT
);
