-- Dnevnik rada: the logbook database (logbook.accdb), made with SQLite in place of the Access engine.
-- The tables and columns are those of logbookDataSet; the build makes a fresh logbook.accdb from this
-- script beside Dnevnik.exe when none is there.
CREATE TABLE djelatnici (ID INTEGER PRIMARY KEY AUTOINCREMENT, Imeiprezime TEXT, Kategorija INTEGER, Email TEXT, Lozinka TEXT);
CREATE TABLE djelatnicinaprojektu (ID INTEGER PRIMARY KEY AUTOINCREMENT, idprojekta INTEGER, iddjelatnika INTEGER,
  vrijednostsatarada INTEGER, predvidjenbrojsati INTEGER, "pred vidjenouKN" INTEGER, odradjenoredovnihsati INTEGER,
  odradjenoprekovrsati INTEGER, odradjeniredovnisatiuKN INTEGER, odradjeniprekovrsatiuKN INTEGER,
  odradjenisveukupnouKN INTEGER, status TEXT, statusuKN INTEGER, odradjenoukupnosati INTEGER);
CREATE TABLE investitori (ID INTEGER PRIMARY KEY AUTOINCREMENT, Naziv TEXT, Kontaktosoba TEXT, Adresa TEXT, Tel TEXT,
  Fax TEXT, Email TEXT, Napomena TEXT);
CREATE TABLE limitiprojekta (ID INTEGER PRIMARY KEY AUTOINCREMENT, "limit" INTEGER);
CREATE TABLE prekovremenisati (ID INTEGER PRIMARY KEY AUTOINCREMENT, djelatnik INTEGER, brojsati INTEGER, opis TEXT,
  datum DATETIME, idprojekta INTEGER);
CREATE TABLE projektiosnovna (ID INTEGER PRIMARY KEY AUTOINCREMENT, Investitor INTEGER, naziv TEXT, datumpocetka DATETIME,
  planiranikraj DATETIME, stvarnikraj DATETIME, predvbrojsati INTEGER, limitisplativosti INTEGER,
  ukupnoodradjenihsati INTEGER, ukupnoredvonihsati INTEGER, ukupnoprekovremenihsati INTEGER,
  vrijednostredovnihsatiukn INTEGER, vrijednostprekovremenihukn INTEGER, ukupnovrijednostukn INTEGER,
  Voditeljprojekta INTEGER, aktivan BOOLEAN DEFAULT 1, "broj projekta" TEXT);
CREATE TABLE redovnisati (ID INTEGER PRIMARY KEY AUTOINCREMENT, djelatnik INTEGER, brojsati INTEGER, opis TEXT,
  datum DATETIME, idprojekta INTEGER, brojprekovremenihsati INTEGER);
CREATE TABLE obavijesti (ID INTEGER PRIMARY KEY AUTOINCREMENT, idprojekta INTEGER, korisnik INTEGER, tekstporuke TEXT,
  poslano TEXT, datum DATETIME);
CREATE TABLE obavijestinacekanju (ID INTEGER PRIMARY KEY AUTOINCREMENT, idprojekta INTEGER, korisnik INTEGER,
  tekstporuke TEXT, poslano TEXT, datum DATETIME);
CREATE TABLE sati2 (ID INTEGER PRIMARY KEY AUTOINCREMENT, sta INTEGER, datump DATETIME, datumi DATETIME, brojwin TEXT);
INSERT INTO djelatnici (Imeiprezime, Kategorija, Email, Lozinka) VALUES ('Administrator', 1, '', 'admin');
