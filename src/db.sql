-- The program's database (db.mdb, read through the Jet stand-in in stubs/): every table and
-- column that the code reads and writes. Column order matters where the code reads by index or
-- copies with SELECT * (imprese, lavoratori and taglie with their _tmp twins). Numbers default to 0
-- as Access numbers do; annullato defaults to '' because order generation keeps only rows whose
-- annullato <> 'C'.
CREATE TABLE imprese (codimpresa INT PRIMARY KEY, annullato TEXT DEFAULT '', anagrafica TEXT, indirizzo TEXT, cap TEXT, citta TEXT, prov TEXT, codfisc TEXT, piva TEXT, idtipoimp TEXT, idsospensione TEXT, locked BOOLEAN DEFAULT FALSE, updated BOOLEAN DEFAULT FALSE);
CREATE TABLE imprese_tmp (codimpresa INT PRIMARY KEY, annullato TEXT DEFAULT '', anagrafica TEXT, indirizzo TEXT, cap TEXT, citta TEXT, prov TEXT, codfisc TEXT, piva TEXT, idtipoimp TEXT, idsospensione TEXT, locked BOOLEAN DEFAULT FALSE, updated BOOLEAN DEFAULT FALSE);
CREATE TABLE lavoratori (codlavoratore INT PRIMARY KEY, codimpresa INT DEFAULT 0, annullato TEXT DEFAULT '', anagrafica TEXT, indirizzo TEXT, cap TEXT, citta TEXT, prov TEXT, codfisc TEXT, luogonasc TEXT, datanasc TEXT, dataassunz TEXT, idposizione TEXT, idmansione TEXT, opimp TEXT, oreabb DOUBLE DEFAULT 0, snabb TEXT, updated BOOLEAN DEFAULT FALSE, locked BOOLEAN DEFAULT FALSE);
CREATE TABLE lavoratori_tmp (codlavoratore INT PRIMARY KEY, codimpresa INT DEFAULT 0, annullato TEXT DEFAULT '', anagrafica TEXT, indirizzo TEXT, cap TEXT, citta TEXT, prov TEXT, codfisc TEXT, luogonasc TEXT, datanasc TEXT, dataassunz TEXT, idposizione TEXT, idmansione TEXT, opimp TEXT, oreabb DOUBLE DEFAULT 0, snabb TEXT, updated BOOLEAN DEFAULT FALSE, locked BOOLEAN DEFAULT FALSE);
CREATE TABLE taglie (codlavoratore INT PRIMARY KEY, annullato TEXT DEFAULT '', idlavoro TEXT, tgiaccaest INT DEFAULT 0, tgiaccainv INT DEFAULT 0, tpantest INT DEFAULT 0, tpantinv INT DEFAULT 0, tgiubest INT DEFAULT 0, tgiubinv INT DEFAULT 0, nscarpest INT DEFAULT 0, nscarpinv INT DEFAULT 0, locked BOOLEAN DEFAULT FALSE);
CREATE TABLE taglie_tmp (codlavoratore INT PRIMARY KEY, annullato TEXT DEFAULT '', idlavoro TEXT, tgiaccaest INT DEFAULT 0, tgiaccainv INT DEFAULT 0, tpantest INT DEFAULT 0, tpantinv INT DEFAULT 0, tgiubest INT DEFAULT 0, tgiubinv INT DEFAULT 0, nscarpest INT DEFAULT 0, nscarpinv INT DEFAULT 0, locked BOOLEAN DEFAULT FALSE);
CREATE TABLE lavori (idlavoro TEXT PRIMARY KEY, descrizione TEXT);
CREATE TABLE mansioni (idmansione TEXT PRIMARY KEY, descrizione TEXT);
CREATE TABLE posizioni (idposizione TEXT PRIMARY KEY, descrizione TEXT, vestiario BOOLEAN DEFAULT FALSE);
CREATE TABLE status (idsospensione TEXT PRIMARY KEY, descrizione TEXT);
CREATE TABLE tipoimpresa (idtipoimp TEXT PRIMARY KEY, descrizione TEXT);
CREATE TABLE capoabbigliamento (idcapoabb INTEGER PRIMARY KEY AUTOINCREMENT, descrizione TEXT, tipo TEXT);
CREATE TABLE articoli (idarticolo INTEGER PRIMARY KEY AUTOINCREMENT, idordine INT DEFAULT 0, idlavoro TEXT, idcapoabb INT DEFAULT 0, descrizione TEXT, codarticolo TEXT);
CREATE TABLE ordini (idordine INTEGER PRIMARY KEY AUTOINCREMENT, anno INT DEFAULT 0, stagione TEXT, ordn INT DEFAULT 0, dataora DATETIME DEFAULT (datetime('now', 'localtime')));
CREATE TABLE ordinilav (idordinelav INTEGER PRIMARY KEY AUTOINCREMENT, idordine INT DEFAULT 0, idarticolo INT DEFAULT 0, codlavoratore INT DEFAULT 0, codimpresa INT DEFAULT 0, taglia INT DEFAULT 0, tipo TEXT);
CREATE TABLE ordinigen (idordinegen INTEGER PRIMARY KEY AUTOINCREMENT, codimpresa INT DEFAULT 0, anagrafica TEXT, indirizzo TEXT, cap INT DEFAULT 0, citta TEXT, prov TEXT, data DATETIME DEFAULT (datetime('now', 'localtime')), idordine INT DEFAULT 0, tipo TEXT,
  t1 INT DEFAULT 0, t2 INT DEFAULT 0, t3 INT DEFAULT 0, t4 INT DEFAULT 0, t5 INT DEFAULT 0, t6 INT DEFAULT 0, t7 INT DEFAULT 0, t8 INT DEFAULT 0, t9 INT DEFAULT 0, t10 INT DEFAULT 0,
  t11 INT DEFAULT 0, t12 INT DEFAULT 0, t13 INT DEFAULT 0, t14 INT DEFAULT 0, t15 INT DEFAULT 0, totale INT DEFAULT 0, codarticolo TEXT);

-- The lookup rows whose codes the code names: garments (creaordine reads Giacca, Pantaloni,
-- Giubbotto, Scarpe; VES sizes 40-68, the others 36-50), the trades of the articoli checkboxes,
-- position 00 and statuses 00 and 99 that order generation keeps.
INSERT INTO capoabbigliamento (descrizione, tipo) VALUES ('Giacca', 'VES'), ('Pantaloni', 'VES'), ('Giubbotto', 'VES'), ('Scarpe', 'CAL');
INSERT INTO lavori VALUES ('01', 'Muratore'), ('02', 'Meccanico'), ('03', 'Imbianchino'), ('04', 'Stradale'), ('05', 'Asfaltista'), ('06', 'Autista'), ('07', 'Carpentiere'), ('98', 'Omaggio');
INSERT INTO posizioni VALUES ('00', 'In forza', TRUE);
INSERT INTO status VALUES ('00', 'Attiva'), ('99', 'Riattivata');
