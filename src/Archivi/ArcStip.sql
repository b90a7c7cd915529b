-- ArcStip: schema e dati minimi delle tabelle stipendiali di CarDocRel (il build ne ricava Archivi/ArcStip.mdb, SQLite).
--
-- Convenzioni: date come testo 'yyyy-MM-dd HH:mm:ss', booleani 0/1, numeri semplici.
-- Importi: fino al 2001 in lire, dal 2002 in euro. Stipendi e Funzione annui; Contingenza,
-- CompensoAggiuntivo e VacaAumenti mensili (il programma li moltiplica per 12).
-- Le righe sono inserite in ordine crescente di data: alcune ricerche prendono l'ultima riga
-- di una selezione non ordinata.
-- Gli importi stipendiali sono indicativi (ordini di grandezza delle tabelle contrattuali della
-- scuola), non copiati dalle tabelle ufficiali: vanno verificati prima di un uso reale.

-- Mansioni. Il programma carica solo TipoContratto 1 o 4. 25 = religione scuola secondaria
-- (RelMed, come Secon), 26 = religione scuola dell'infanzia e primaria (RelEle, come Mater/Eleme).
-- LivelloStipendio coincide con la posizione di PosizMansione (7 e 4).
CREATE TABLE TabMansione (
    CodiceMansione    SMALLINT NOT NULL PRIMARY KEY,
    NomeMansione      TEXT(30),
    MansionePrecede   TEXT(3),
    OreMansione       INTEGER,
    ImmissioneInruolo TEXT(1),
    LivelloStipendio  SMALLINT,
    InizioValidita    DATETIME,
    FineValidita      DATETIME,
    TipoContratto     TINYINT,
    Dirigenti         TEXT(1),
    TipoMansione      TEXT(3),
    Codice            TEXT(10)
);
INSERT INTO TabMansione (CodiceMansione, NomeMansione, OreMansione, LivelloStipendio, TipoContratto, TipoMansione, Codice)
    VALUES (25, 'Religione scuola secondaria', 18, 7, 1, 'DCR', 'IRC-S');
INSERT INTO TabMansione (CodiceMansione, NomeMansione, OreMansione, LivelloStipendio, TipoContratto, TipoMansione, Codice)
    VALUES (26, 'Religione infanzia e primaria', 24, 4, 1, 'DCR', 'IRC-P');

-- Stipendio tabellare annuo per livello, anno d'inizio della posizione stipendiale e data.
-- Dal 2003-07-01 l'importo comprende l'indennita' integrativa speciale (il programma la sottrae).
-- Le righe del 1988 servono alle richieste di ricostruzione fino al 1995 (FasciaStipendio):
-- per esse si assumono le stesse soglie d'anzianita' del 1996.
CREATE TABLE Stipendi (
    Livello    SMALLINT NOT NULL,
    Anno       SMALLINT NOT NULL,
    DataInizio DATETIME NOT NULL,
    Importo    CURRENCY NOT NULL,
    Classe     TEXT(10),
    PRIMARY KEY (Livello, Anno, DataInizio)
);
INSERT INTO Stipendi VALUES (4, 0, '1988-01-01 00:00:00', 9350000, '0-2');
INSERT INTO Stipendi VALUES (4, 3, '1988-01-01 00:00:00', 9649000, '3-8');
INSERT INTO Stipendi VALUES (4, 9, '1988-01-01 00:00:00', 10640000, '9-14');
INSERT INTO Stipendi VALUES (4, 15, '1988-01-01 00:00:00', 11594000, '15-20');
INSERT INTO Stipendi VALUES (4, 21, '1988-01-01 00:00:00', 12557000, '21-27');
INSERT INTO Stipendi VALUES (4, 28, '1988-01-01 00:00:00', 13408000, '28-34');
INSERT INTO Stipendi VALUES (4, 35, '1988-01-01 00:00:00', 14044000, 'da 35');
INSERT INTO Stipendi VALUES (7, 0, '1988-01-01 00:00:00', 10900000, '0-2');
INSERT INTO Stipendi VALUES (7, 3, '1988-01-01 00:00:00', 11271000, '3-8');
INSERT INTO Stipendi VALUES (7, 9, '1988-01-01 00:00:00', 12699000, '9-14');
INSERT INTO Stipendi VALUES (7, 15, '1988-01-01 00:00:00', 14083000, '15-20');
INSERT INTO Stipendi VALUES (7, 21, '1988-01-01 00:00:00', 15456000, '21-27');
INSERT INTO Stipendi VALUES (7, 28, '1988-01-01 00:00:00', 16633000, '28-34');
INSERT INTO Stipendi VALUES (7, 35, '1988-01-01 00:00:00', 17440000, 'da 35');
INSERT INTO Stipendi VALUES (4, 0, '1996-01-01 00:00:00', 17400000, '0-2');
INSERT INTO Stipendi VALUES (4, 3, '1996-01-01 00:00:00', 17957000, '3-8');
INSERT INTO Stipendi VALUES (4, 9, '1996-01-01 00:00:00', 19801000, '9-14');
INSERT INTO Stipendi VALUES (4, 15, '1996-01-01 00:00:00', 21576000, '15-20');
INSERT INTO Stipendi VALUES (4, 21, '1996-01-01 00:00:00', 23368000, '21-27');
INSERT INTO Stipendi VALUES (4, 28, '1996-01-01 00:00:00', 24952000, '28-34');
INSERT INTO Stipendi VALUES (4, 35, '1996-01-01 00:00:00', 26135000, 'da 35');
INSERT INTO Stipendi VALUES (7, 0, '1996-01-01 00:00:00', 19500000, '0-2');
INSERT INTO Stipendi VALUES (7, 3, '1996-01-01 00:00:00', 20163000, '3-8');
INSERT INTO Stipendi VALUES (7, 9, '1996-01-01 00:00:00', 22718000, '9-14');
INSERT INTO Stipendi VALUES (7, 15, '1996-01-01 00:00:00', 25194000, '15-20');
INSERT INTO Stipendi VALUES (7, 21, '1996-01-01 00:00:00', 27651000, '21-27');
INSERT INTO Stipendi VALUES (7, 28, '1996-01-01 00:00:00', 29757000, '28-34');
INSERT INTO Stipendi VALUES (7, 35, '1996-01-01 00:00:00', 31200000, 'da 35');
INSERT INTO Stipendi VALUES (4, 0, '2002-01-01 00:00:00', 10250.00, '0-2');
INSERT INTO Stipendi VALUES (4, 3, '2002-01-01 00:00:00', 10578.00, '3-8');
INSERT INTO Stipendi VALUES (4, 9, '2002-01-01 00:00:00', 11664.50, '9-14');
INSERT INTO Stipendi VALUES (4, 15, '2002-01-01 00:00:00', 12710.00, '15-20');
INSERT INTO Stipendi VALUES (4, 21, '2002-01-01 00:00:00', 13765.75, '21-27');
INSERT INTO Stipendi VALUES (4, 28, '2002-01-01 00:00:00', 14698.50, '28-34');
INSERT INTO Stipendi VALUES (4, 35, '2002-01-01 00:00:00', 15395.50, 'da 35');
INSERT INTO Stipendi VALUES (7, 0, '2002-01-01 00:00:00', 11480.00, '0-2');
INSERT INTO Stipendi VALUES (7, 3, '2002-01-01 00:00:00', 11870.32, '3-8');
INSERT INTO Stipendi VALUES (7, 9, '2002-01-01 00:00:00', 13374.20, '9-14');
INSERT INTO Stipendi VALUES (7, 15, '2002-01-01 00:00:00', 14832.16, '15-20');
INSERT INTO Stipendi VALUES (7, 21, '2002-01-01 00:00:00', 16278.64, '21-27');
INSERT INTO Stipendi VALUES (7, 28, '2002-01-01 00:00:00', 17518.48, '28-34');
INSERT INTO Stipendi VALUES (7, 35, '2002-01-01 00:00:00', 18368.00, 'da 35');
INSERT INTO Stipendi VALUES (4, 0, '2003-07-01 00:00:00', 16957.95, '0-2');
INSERT INTO Stipendi VALUES (4, 3, '2003-07-01 00:00:00', 17297.43, '3-8');
INSERT INTO Stipendi VALUES (4, 9, '2003-07-01 00:00:00', 18421.96, '9-14');
INSERT INTO Stipendi VALUES (4, 15, '2003-07-01 00:00:00', 19504.05, '15-20');
INSERT INTO Stipendi VALUES (4, 21, '2003-07-01 00:00:00', 20596.75, '21-27');
INSERT INTO Stipendi VALUES (4, 28, '2003-07-01 00:00:00', 21562.15, '28-34');
INSERT INTO Stipendi VALUES (4, 35, '2003-07-01 00:00:00', 22283.54, 'da 35');
INSERT INTO Stipendi VALUES (7, 0, '2003-07-01 00:00:00', 18381.00, '0-2');
INSERT INTO Stipendi VALUES (7, 3, '2003-07-01 00:00:00', 18784.98, '3-8');
INSERT INTO Stipendi VALUES (7, 9, '2003-07-01 00:00:00', 20341.50, '9-14');
INSERT INTO Stipendi VALUES (7, 15, '2003-07-01 00:00:00', 21850.49, '15-20');
INSERT INTO Stipendi VALUES (7, 21, '2003-07-01 00:00:00', 23347.59, '21-27');
INSERT INTO Stipendi VALUES (7, 28, '2003-07-01 00:00:00', 24630.83, '28-34');
INSERT INTO Stipendi VALUES (7, 35, '2003-07-01 00:00:00', 25510.08, 'da 35');

-- Indennita' di funzione docente (annua, lire), letta solo fra il 1989 e il 1995.
CREATE TABLE Funzione (
    Livello    SMALLINT NOT NULL,
    Anno       SMALLINT NOT NULL,
    DataInizio DATETIME NOT NULL,
    Importo    CURRENCY NOT NULL,
    PRIMARY KEY (Livello, Anno, DataInizio)
);
INSERT INTO Funzione VALUES (4, 0, '1988-01-01 00:00:00', 1800000);
INSERT INTO Funzione VALUES (4, 3, '1988-01-01 00:00:00', 1858000);
INSERT INTO Funzione VALUES (4, 9, '1988-01-01 00:00:00', 2048000);
INSERT INTO Funzione VALUES (4, 15, '1988-01-01 00:00:00', 2232000);
INSERT INTO Funzione VALUES (4, 21, '1988-01-01 00:00:00', 2417000);
INSERT INTO Funzione VALUES (4, 28, '1988-01-01 00:00:00', 2581000);
INSERT INTO Funzione VALUES (4, 35, '1988-01-01 00:00:00', 2704000);
INSERT INTO Funzione VALUES (7, 0, '1988-01-01 00:00:00', 2100000);
INSERT INTO Funzione VALUES (7, 3, '1988-01-01 00:00:00', 2171000);
INSERT INTO Funzione VALUES (7, 9, '1988-01-01 00:00:00', 2447000);
INSERT INTO Funzione VALUES (7, 15, '1988-01-01 00:00:00', 2713000);
INSERT INTO Funzione VALUES (7, 21, '1988-01-01 00:00:00', 2978000);
INSERT INTO Funzione VALUES (7, 28, '1988-01-01 00:00:00', 3205000);
INSERT INTO Funzione VALUES (7, 35, '1988-01-01 00:00:00', 3360000);

-- Indennita' integrativa speciale (contingenza), mensile, solo Anno 0; ferma dal 1992,
-- nel 2002 convertita in euro.
CREATE TABLE Contingenza (
    Livello    SMALLINT NOT NULL,
    Anno       SMALLINT NOT NULL,
    DataInizio DATETIME NOT NULL,
    Importo    CURRENCY NOT NULL,
    PRIMARY KEY (Livello, Anno, DataInizio)
);
INSERT INTO Contingenza VALUES (4, 0, '1988-01-01 00:00:00', 820000);
INSERT INTO Contingenza VALUES (7, 0, '1988-01-01 00:00:00', 838000);
INSERT INTO Contingenza VALUES (4, 0, '1992-01-01 00:00:00', 1024480);
INSERT INTO Contingenza VALUES (7, 0, '1992-01-01 00:00:00', 1048684);
INSERT INTO Contingenza VALUES (4, 0, '2002-01-01 00:00:00', 529.10);
INSERT INTO Contingenza VALUES (7, 0, '2002-01-01 00:00:00', 541.60);

-- Retribuzione professionale docenti, mensile, dal 1999-07-01, per fascia d'anzianita'
-- (Anno 0 = 0-14 anni, 15 = 15-27, 28 = da 28). A parita' di data l'ordine e' per Anno crescente.
CREATE TABLE CompensoAggiuntivo (
    Livello    SMALLINT NOT NULL,
    Anno       SMALLINT NOT NULL,
    DataInizio DATETIME NOT NULL,
    Importo    CURRENCY NOT NULL,
    PRIMARY KEY (Livello, Anno, DataInizio)
);
INSERT INTO CompensoAggiuntivo VALUES (4, 0, '1999-07-01 00:00:00', 140000);
INSERT INTO CompensoAggiuntivo VALUES (4, 15, '1999-07-01 00:00:00', 172000);
INSERT INTO CompensoAggiuntivo VALUES (4, 28, '1999-07-01 00:00:00', 220000);
INSERT INTO CompensoAggiuntivo VALUES (7, 0, '1999-07-01 00:00:00', 140000);
INSERT INTO CompensoAggiuntivo VALUES (7, 15, '1999-07-01 00:00:00', 172000);
INSERT INTO CompensoAggiuntivo VALUES (7, 28, '1999-07-01 00:00:00', 220000);
INSERT INTO CompensoAggiuntivo VALUES (4, 0, '2002-01-01 00:00:00', 72.30);
INSERT INTO CompensoAggiuntivo VALUES (4, 15, '2002-01-01 00:00:00', 88.83);
INSERT INTO CompensoAggiuntivo VALUES (4, 28, '2002-01-01 00:00:00', 113.62);
INSERT INTO CompensoAggiuntivo VALUES (7, 0, '2002-01-01 00:00:00', 72.30);
INSERT INTO CompensoAggiuntivo VALUES (7, 15, '2002-01-01 00:00:00', 88.83);
INSERT INTO CompensoAggiuntivo VALUES (7, 28, '2002-01-01 00:00:00', 113.62);
INSERT INTO CompensoAggiuntivo VALUES (4, 0, '2005-01-01 00:00:00', 164.00);
INSERT INTO CompensoAggiuntivo VALUES (4, 15, '2005-01-01 00:00:00', 202.00);
INSERT INTO CompensoAggiuntivo VALUES (4, 28, '2005-01-01 00:00:00', 257.50);
INSERT INTO CompensoAggiuntivo VALUES (7, 0, '2005-01-01 00:00:00', 164.00);
INSERT INTO CompensoAggiuntivo VALUES (7, 15, '2005-01-01 00:00:00', 202.00);
INSERT INTO CompensoAggiuntivo VALUES (7, 28, '2005-01-01 00:00:00', 257.50);

-- Vacanza contrattuale ('Va') e aumenti ('Au'), mensili, in vigore da DataInizio fino al giorno
-- prima di DataTermine. Qui l'indennita' di vacanza contrattuale 2010 (0,45% poi 0,75% dello
-- stipendio mensile iniziale), importi indicativi.
CREATE TABLE VacaAumenti (
    Livello     SMALLINT NOT NULL,
    Anno        SMALLINT NOT NULL,
    DataInizio  DATETIME NOT NULL,
    DataTermine DATETIME NOT NULL,
    TipoAumento TEXT(4) NOT NULL,
    Importo     CURRENCY NOT NULL,
    PRIMARY KEY (Livello, Anno, DataInizio)
);
INSERT INTO VacaAumenti VALUES (4, 0, '2010-04-01 00:00:00', '2010-07-01 00:00:00', 'Va', 6.36);
INSERT INTO VacaAumenti VALUES (7, 0, '2010-04-01 00:00:00', '2010-07-01 00:00:00', 'Va', 6.89);
INSERT INTO VacaAumenti VALUES (4, 0, '2010-07-01 00:00:00', '2018-04-01 00:00:00', 'Va', 10.60);
INSERT INTO VacaAumenti VALUES (7, 0, '2010-07-01 00:00:00', '2018-04-01 00:00:00', 'Va', 11.49);

-- Posizioni retributive per la maschera dei servizi di ruolo: Anno 1988 per livello (date fino
-- al 1995), Anno 1995 valide per ogni livello (Livello 0). Posizione = anno d'inizio della posizione.
CREATE TABLE PosizioniRetributive (
    Anno      SMALLINT NOT NULL,
    Livello   SMALLINT NOT NULL,
    Posizione SMALLINT NOT NULL,
    PRIMARY KEY (Anno, Livello, Posizione)
);
INSERT INTO PosizioniRetributive VALUES (1988, 4, 0);
INSERT INTO PosizioniRetributive VALUES (1988, 4, 3);
INSERT INTO PosizioniRetributive VALUES (1988, 4, 9);
INSERT INTO PosizioniRetributive VALUES (1988, 4, 15);
INSERT INTO PosizioniRetributive VALUES (1988, 4, 21);
INSERT INTO PosizioniRetributive VALUES (1988, 4, 28);
INSERT INTO PosizioniRetributive VALUES (1988, 4, 35);
INSERT INTO PosizioniRetributive VALUES (1988, 7, 0);
INSERT INTO PosizioniRetributive VALUES (1988, 7, 3);
INSERT INTO PosizioniRetributive VALUES (1988, 7, 9);
INSERT INTO PosizioniRetributive VALUES (1988, 7, 15);
INSERT INTO PosizioniRetributive VALUES (1988, 7, 21);
INSERT INTO PosizioniRetributive VALUES (1988, 7, 28);
INSERT INTO PosizioniRetributive VALUES (1988, 7, 35);
INSERT INTO PosizioniRetributive VALUES (1995, 0, 0);
INSERT INTO PosizioniRetributive VALUES (1995, 0, 3);
INSERT INTO PosizioniRetributive VALUES (1995, 0, 9);
INSERT INTO PosizioniRetributive VALUES (1995, 0, 15);
INSERT INTO PosizioniRetributive VALUES (1995, 0, 21);
INSERT INTO PosizioniRetributive VALUES (1995, 0, 28);
INSERT INTO PosizioniRetributive VALUES (1995, 0, 35);

-- Tabelle che il caricamento iniziale legge ma che nessun calcolo usa: presenti e vuote.
CREATE TABLE FasceStipendio (
    Livello    SMALLINT NOT NULL,
    Anno       SMALLINT NOT NULL,
    DataInizio DATETIME NOT NULL,
    Importo    CURRENCY,
    PRIMARY KEY (Livello, Anno, DataInizio)
);
CREATE TABLE Percentuali_Riscatto_Laurea (
    DataInizio  DATETIME NOT NULL,
    Eta         SMALLINT NOT NULL,
    Percentuale DOUBLE,
    PRIMARY KEY (DataInizio, Eta)
);
CREATE TABLE TipoNormativaRiscatto (
    CodiceNormativa TEXT(5) NOT NULL PRIMARY KEY,
    NomeNormativa   TEXT(100)
);
CREATE TABLE PercentualiPrima95 (
    Anni        SMALLINT NOT NULL PRIMARY KEY,
    Percentuale DOUBLE
);
CREATE TABLE PercentualiDopo95 (
    Anni        SMALLINT NOT NULL PRIMARY KEY,
    Percentuale DOUBLE
);
-- Coefficienti per la pensione contributiva: per data ed eta', una colonna per mese (0..11).
CREATE TABLE PercentualePensioneContributivo (
    DataInizio DATETIME NOT NULL,
    Eta        SMALLINT NOT NULL,
    [0] DOUBLE, [1] DOUBLE, [2] DOUBLE, [3] DOUBLE, [4] DOUBLE, [5] DOUBLE,
    [6] DOUBLE, [7] DOUBLE, [8] DOUBLE, [9] DOUBLE, [10] DOUBLE, [11] DOUBLE,
    PRIMARY KEY (DataInizio, Eta)
);
CREATE TABLE IndicePIL (
    Anno   SMALLINT NOT NULL PRIMARY KEY,
    Indice DOUBLE
);

-- Query salvate dell'archivio Access: le date in cui cambiano gli importi.
CREATE VIEW QDateStipendi AS
    SELECT DISTINCT DataInizio FROM Stipendi ORDER BY DataInizio;
CREATE VIEW qdatefunzione AS
    SELECT DISTINCT DataInizio FROM Funzione ORDER BY DataInizio;
CREATE VIEW qdatevacaaumenti AS
    SELECT DISTINCT DataInizio, TipoAumento FROM VacaAumenti ORDER BY DataInizio;
CREATE VIEW qdatecontingenza AS
    SELECT DISTINCT DataInizio FROM Contingenza ORDER BY DataInizio;
CREATE VIEW qdatecompensoaggiuntivo AS
    SELECT DISTINCT DataInizio FROM CompensoAggiuntivo ORDER BY DataInizio;
