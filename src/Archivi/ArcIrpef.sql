-- ArcIrpef: schema e dati minimi delle tabelle fiscali di CarDocRel (il build ne ricava Archivi/ArcIrpef.mdb, SQLite).
--
-- Convenzioni: date come testo 'yyyy-MM-dd HH:mm:ss', importi annui, fino al 2001 in lire e dal
-- 2002 in euro; l'ultimo scaglione arriva a 999999999999. Le righe sono inserite in ordine
-- crescente di data e di importo: le ricerche prendono l'ultima riga della selezione.

-- Scaglioni IRPEF. ImpostaMassima = imposta dovuta all'inizio dello scaglione.
-- 1998 (19/27/34/40/46%), 2000 (18,5/25,5/33,5/39,5/45,5%), 2001 (18/24/32/39/45%, in lire),
-- 2002 (gli scaglioni 2001 in euro), 2003 (23/29/31/39/45%), 2005 (23/33/39/43%, senza il
-- contributo di solidarieta'), 2007 (23/27/38/41/43%).
CREATE TABLE IRPEF (
    DataInizio      DATETIME NOT NULL,
    ImportoIniziale CURRENCY NOT NULL,
    ImportoFinale   CURRENCY NOT NULL,
    Percentuale     SINGLE NOT NULL,
    ImpostaMassima  CURRENCY NOT NULL,
    PRIMARY KEY (DataInizio, ImportoIniziale)
);
INSERT INTO IRPEF VALUES ('1998-01-01 00:00:00', 0, 15000000, 19, 0);
INSERT INTO IRPEF VALUES ('1998-01-01 00:00:00', 15000000, 30000000, 27, 2850000);
INSERT INTO IRPEF VALUES ('1998-01-01 00:00:00', 30000000, 60000000, 34, 6900000);
INSERT INTO IRPEF VALUES ('1998-01-01 00:00:00', 60000000, 135000000, 40, 17100000);
INSERT INTO IRPEF VALUES ('1998-01-01 00:00:00', 135000000, 999999999999, 46, 47100000);
INSERT INTO IRPEF VALUES ('2000-01-01 00:00:00', 0, 15000000, 18.5, 0);
INSERT INTO IRPEF VALUES ('2000-01-01 00:00:00', 15000000, 30000000, 25.5, 2775000);
INSERT INTO IRPEF VALUES ('2000-01-01 00:00:00', 30000000, 60000000, 33.5, 6600000);
INSERT INTO IRPEF VALUES ('2000-01-01 00:00:00', 60000000, 135000000, 39.5, 16650000);
INSERT INTO IRPEF VALUES ('2000-01-01 00:00:00', 135000000, 999999999999, 45.5, 46275000);
INSERT INTO IRPEF VALUES ('2001-01-01 00:00:00', 0, 20000000, 18, 0);
INSERT INTO IRPEF VALUES ('2001-01-01 00:00:00', 20000000, 30000000, 24, 3600000);
INSERT INTO IRPEF VALUES ('2001-01-01 00:00:00', 30000000, 60000000, 32, 6000000);
INSERT INTO IRPEF VALUES ('2001-01-01 00:00:00', 60000000, 135000000, 39, 15600000);
INSERT INTO IRPEF VALUES ('2001-01-01 00:00:00', 135000000, 999999999999, 45, 44850000);
INSERT INTO IRPEF VALUES ('2002-01-01 00:00:00', 0, 10329.14, 18, 0);
INSERT INTO IRPEF VALUES ('2002-01-01 00:00:00', 10329.14, 15493.71, 24, 1859.25);
INSERT INTO IRPEF VALUES ('2002-01-01 00:00:00', 15493.71, 30987.41, 32, 3098.74);
INSERT INTO IRPEF VALUES ('2002-01-01 00:00:00', 30987.41, 69721.68, 39, 8056.73);
INSERT INTO IRPEF VALUES ('2002-01-01 00:00:00', 69721.68, 999999999999, 45, 23163.09);
INSERT INTO IRPEF VALUES ('2003-01-01 00:00:00', 0, 15000, 23, 0);
INSERT INTO IRPEF VALUES ('2003-01-01 00:00:00', 15000, 29000, 29, 3450);
INSERT INTO IRPEF VALUES ('2003-01-01 00:00:00', 29000, 32600, 31, 7510);
INSERT INTO IRPEF VALUES ('2003-01-01 00:00:00', 32600, 70000, 39, 8626);
INSERT INTO IRPEF VALUES ('2003-01-01 00:00:00', 70000, 999999999999, 45, 23212);
INSERT INTO IRPEF VALUES ('2005-01-01 00:00:00', 0, 26000, 23, 0);
INSERT INTO IRPEF VALUES ('2005-01-01 00:00:00', 26000, 33500, 33, 5980);
INSERT INTO IRPEF VALUES ('2005-01-01 00:00:00', 33500, 100000, 39, 8455);
INSERT INTO IRPEF VALUES ('2005-01-01 00:00:00', 100000, 999999999999, 43, 34390);
INSERT INTO IRPEF VALUES ('2007-01-01 00:00:00', 0, 15000, 23, 0);
INSERT INTO IRPEF VALUES ('2007-01-01 00:00:00', 15000, 28000, 27, 3450);
INSERT INTO IRPEF VALUES ('2007-01-01 00:00:00', 28000, 55000, 38, 6960);
INSERT INTO IRPEF VALUES ('2007-01-01 00:00:00', 55000, 75000, 41, 17220);
INSERT INTO IRPEF VALUES ('2007-01-01 00:00:00', 75000, 999999999999, 43, 25420);

-- Addizionale regionale per codice regione: il programma oggi non la calcola (codice regione vuoto).
CREATE TABLE IrpefRegionale (
    CodiceRegione   TEXT(2) NOT NULL,
    DataInizio      DATETIME NOT NULL,
    ImportoIniziale CURRENCY NOT NULL,
    ImportoFinale   CURRENCY NOT NULL,
    Percentuale     SINGLE NOT NULL,
    ImpostaMassima  CURRENCY NOT NULL,
    PRIMARY KEY (CodiceRegione, DataInizio, ImportoIniziale)
);

-- Ritenute previdenziali: trattenuta = importo x PercStipendio/100 x PercSuStipendio/100
-- (e lo stesso sulla contingenza). ENA vale solo per le mansioni 4, 5 e 10.
CREATE TABLE TipoRiduzioni (
    CodiceRiduzione TEXT(3) NOT NULL PRIMARY KEY,
    NomeRiduzione   TEXT(30)
);
INSERT INTO TipoRiduzioni VALUES ('ENA', 'ENAM');
INSERT INTO TipoRiduzioni VALUES ('FCR', 'Fondo credito');
INSERT INTO TipoRiduzioni VALUES ('INP', 'Ritenuta pensione');
INSERT INTO TipoRiduzioni VALUES ('OPR', 'Opera previdenza');

-- Percentuali a carico del dipendente statale: pensione 8,80%, opera di previdenza (buonuscita)
-- 2,50% sull'80%, fondo credito 0,35%, ENAM 0,80% sull'80%. Sono quelle della seconda meta'
-- degli anni '90, usate qui per ogni data dal 1990.
CREATE TABLE Riduzioni (
    DataInizio        DATETIME NOT NULL,
    CodiceRiduzione   TEXT(3) NOT NULL REFERENCES TipoRiduzioni (CodiceRiduzione),
    PercStipendio     SINGLE NOT NULL,
    PercSuStipendio   SINGLE NOT NULL,
    PercContingenza   SINGLE NOT NULL,
    PercSuContingenza SINGLE NOT NULL,
    PRIMARY KEY (DataInizio, CodiceRiduzione)
);
INSERT INTO Riduzioni VALUES ('1990-01-01 00:00:00', 'INP', 8.8, 100, 8.8, 100);
INSERT INTO Riduzioni VALUES ('1990-01-01 00:00:00', 'OPR', 2.5, 80, 2.5, 80);
INSERT INTO Riduzioni VALUES ('1990-01-01 00:00:00', 'FCR', 0.35, 100, 0.35, 100);
INSERT INTO Riduzioni VALUES ('1990-01-01 00:00:00', 'ENA', 0.8, 80, 0.8, 80);

-- Detrazioni per lavoro dipendente.
-- Fino al 2003 vale ImportoDetrazione dello scaglione del reddito: 1998 in lire (valori
-- indicativi della tabella dell'art. 13 TUIR); 2002 = la stessa tabella convertita in euro (la
-- tabella 2001-2002 non e' riportata); dal 2003 la detrazione e' sostituita dalla deduzione
-- "no tax area".
-- Dal 2007: detrazione = DetrazioneMinima + ImportoDetrazione x (ImportoFinale - reddito) /
-- (ImportoFinale - ImportoIniziale): 1840 fino a 8000; 1338 + 502 x (15000 - R)/7000;
-- 1338 x (55000 - R)/40000; nulla oltre 55000.
CREATE TABLE DetrazioniLavoro (
    DataInizio        DATETIME NOT NULL,
    ImportoIniziale   CURRENCY NOT NULL,
    ImportoFinale     CURRENCY NOT NULL,
    ImportoDetrazione CURRENCY NOT NULL,
    DetrazioneMinima  CURRENCY NOT NULL,
    PRIMARY KEY (DataInizio, ImportoIniziale)
);
INSERT INTO DetrazioniLavoro VALUES ('1998-01-01 00:00:00', 0, 9100000, 1680000, 0);
INSERT INTO DetrazioniLavoro VALUES ('1998-01-01 00:00:00', 9100000, 9300000, 1600000, 0);
INSERT INTO DetrazioniLavoro VALUES ('1998-01-01 00:00:00', 9300000, 15000000, 1500000, 0);
INSERT INTO DetrazioniLavoro VALUES ('1998-01-01 00:00:00', 15000000, 30000000, 1350000, 0);
INSERT INTO DetrazioniLavoro VALUES ('1998-01-01 00:00:00', 30000000, 40000000, 1250000, 0);
INSERT INTO DetrazioniLavoro VALUES ('1998-01-01 00:00:00', 40000000, 50000000, 1150000, 0);
INSERT INTO DetrazioniLavoro VALUES ('1998-01-01 00:00:00', 50000000, 60000000, 1050000, 0);
INSERT INTO DetrazioniLavoro VALUES ('1998-01-01 00:00:00', 60000000, 60300000, 950000, 0);
INSERT INTO DetrazioniLavoro VALUES ('1998-01-01 00:00:00', 60300000, 70000000, 850000, 0);
INSERT INTO DetrazioniLavoro VALUES ('1998-01-01 00:00:00', 70000000, 80000000, 750000, 0);
INSERT INTO DetrazioniLavoro VALUES ('1998-01-01 00:00:00', 80000000, 90000000, 650000, 0);
INSERT INTO DetrazioniLavoro VALUES ('1998-01-01 00:00:00', 90000000, 90400000, 550000, 0);
INSERT INTO DetrazioniLavoro VALUES ('1998-01-01 00:00:00', 90400000, 100000000, 450000, 0);
INSERT INTO DetrazioniLavoro VALUES ('1998-01-01 00:00:00', 100000000, 100300000, 350000, 0);
INSERT INTO DetrazioniLavoro VALUES ('1998-01-01 00:00:00', 100300000, 999999999999, 0, 0);
INSERT INTO DetrazioniLavoro VALUES ('2002-01-01 00:00:00', 0, 4699.76, 867.65, 0);
INSERT INTO DetrazioniLavoro VALUES ('2002-01-01 00:00:00', 4699.76, 4803.05, 826.33, 0);
INSERT INTO DetrazioniLavoro VALUES ('2002-01-01 00:00:00', 4803.05, 7746.85, 774.69, 0);
INSERT INTO DetrazioniLavoro VALUES ('2002-01-01 00:00:00', 7746.85, 15493.71, 697.22, 0);
INSERT INTO DetrazioniLavoro VALUES ('2002-01-01 00:00:00', 15493.71, 20658.28, 645.57, 0);
INSERT INTO DetrazioniLavoro VALUES ('2002-01-01 00:00:00', 20658.28, 25822.84, 593.93, 0);
INSERT INTO DetrazioniLavoro VALUES ('2002-01-01 00:00:00', 25822.84, 30987.41, 542.28, 0);
INSERT INTO DetrazioniLavoro VALUES ('2002-01-01 00:00:00', 30987.41, 31142.35, 490.63, 0);
INSERT INTO DetrazioniLavoro VALUES ('2002-01-01 00:00:00', 31142.35, 36151.98, 438.99, 0);
INSERT INTO DetrazioniLavoro VALUES ('2002-01-01 00:00:00', 36151.98, 41316.55, 387.34, 0);
INSERT INTO DetrazioniLavoro VALUES ('2002-01-01 00:00:00', 41316.55, 46481.12, 335.70, 0);
INSERT INTO DetrazioniLavoro VALUES ('2002-01-01 00:00:00', 46481.12, 46687.70, 284.05, 0);
INSERT INTO DetrazioniLavoro VALUES ('2002-01-01 00:00:00', 46687.70, 51645.69, 232.41, 0);
INSERT INTO DetrazioniLavoro VALUES ('2002-01-01 00:00:00', 51645.69, 51800.63, 180.76, 0);
INSERT INTO DetrazioniLavoro VALUES ('2002-01-01 00:00:00', 51800.63, 999999999999, 0.00, 0);
INSERT INTO DetrazioniLavoro VALUES ('2003-01-01 00:00:00', 0, 999999999999, 0, 0);
INSERT INTO DetrazioniLavoro VALUES ('2007-01-01 00:00:00', 0, 8000, 0, 1840);
INSERT INTO DetrazioniLavoro VALUES ('2007-01-01 00:00:00', 8000, 15000, 502, 1338);
INSERT INTO DetrazioniLavoro VALUES ('2007-01-01 00:00:00', 15000, 55000, 1338, 0);
INSERT INTO DetrazioniLavoro VALUES ('2007-01-01 00:00:00', 55000, 999999999999, 0, 0);

-- Detrazioni per redditi di pensione (lette solo per i pensionati), stessa forma di quelle
-- per lavoro dipendente: dal 2007 1725 fino a 7500; 1255 + 470 x (15000 - R)/7500;
-- 1255 x (55000 - R)/40000.
CREATE TABLE DetrazioniPensioni (
    DataInizio        DATETIME NOT NULL,
    ImportoIniziale   CURRENCY NOT NULL,
    ImportoFinale     CURRENCY NOT NULL,
    ImportoDetrazione CURRENCY NOT NULL,
    DetrazioneMinima  CURRENCY NOT NULL,
    PRIMARY KEY (DataInizio, ImportoIniziale)
);
INSERT INTO DetrazioniPensioni VALUES ('2007-01-01 00:00:00', 0, 7500, 0, 1725);
INSERT INTO DetrazioniPensioni VALUES ('2007-01-01 00:00:00', 7500, 15000, 470, 1255);
INSERT INTO DetrazioniPensioni VALUES ('2007-01-01 00:00:00', 15000, 55000, 1255, 0);
INSERT INTO DetrazioniPensioni VALUES ('2007-01-01 00:00:00', 55000, 999999999999, 0, 0);

-- Detrazioni per il coniuge a carico. Fino al 2003 l'importo dello scaglione (lire 1.057.552,
-- 961.552, 890.496, 817.552; in euro 546,18, 496,60, 459,90, 422,23). Dal 2007 la detrazione e'
-- DetrazioneMoglie x (ImportoFinale - R)/(ImportoFinale - ImportoIniziale), non meno di
-- DetrazioneMinima: 690 fra 15000 e 40000, 690 x (80000 - R)/40000 fino a 80000; sotto 15000
-- la legge da' 800 - 110 x R/15000, qui approssimato con 800 x (15000 - R)/15000 e minimo 690.
CREATE TABLE DetrazioniMoglie (
    DataInizio       DATETIME NOT NULL,
    ImportoIniziale  CURRENCY NOT NULL,
    ImportoFinale    CURRENCY NOT NULL,
    DetrazioneMoglie CURRENCY NOT NULL,
    DetrazioneMinima CURRENCY NOT NULL,
    PRIMARY KEY (DataInizio, ImportoIniziale)
);
INSERT INTO DetrazioniMoglie VALUES ('1998-01-01 00:00:00', 0, 30000000, 1057552, 0);
INSERT INTO DetrazioniMoglie VALUES ('1998-01-01 00:00:00', 30000000, 60000000, 961552, 0);
INSERT INTO DetrazioniMoglie VALUES ('1998-01-01 00:00:00', 60000000, 100000000, 890496, 0);
INSERT INTO DetrazioniMoglie VALUES ('1998-01-01 00:00:00', 100000000, 999999999999, 817552, 0);
INSERT INTO DetrazioniMoglie VALUES ('2002-01-01 00:00:00', 0, 15493.71, 546.18, 0);
INSERT INTO DetrazioniMoglie VALUES ('2002-01-01 00:00:00', 15493.71, 30987.41, 496.60, 0);
INSERT INTO DetrazioniMoglie VALUES ('2002-01-01 00:00:00', 30987.41, 51645.69, 459.90, 0);
INSERT INTO DetrazioniMoglie VALUES ('2002-01-01 00:00:00', 51645.69, 999999999999, 422.23, 0);
INSERT INTO DetrazioniMoglie VALUES ('2007-01-01 00:00:00', 0, 15000, 800, 690);
INSERT INTO DetrazioniMoglie VALUES ('2007-01-01 00:00:00', 15000, 40000, 690, 690);
INSERT INTO DetrazioniMoglie VALUES ('2007-01-01 00:00:00', 40000, 80000, 690, 0);
INSERT INTO DetrazioniMoglie VALUES ('2007-01-01 00:00:00', 80000, 999999999999, 0, 0);

-- Detrazioni per ciascun figlio a carico: 1998 lire 336.000 (indicativo); 2002 euro 516,46 fino a
-- 51.645,69 e 285,08 oltre; dal 2007 800 euro (ridotti dal programma per piu' figli) fino a 95000.
CREATE TABLE DetrazioniFigli (
    DataInizio       DATETIME NOT NULL,
    ImportoIniziale  CURRENCY NOT NULL,
    ImportoFinale    CURRENCY NOT NULL,
    DetrazioneFiglio CURRENCY NOT NULL,
    PRIMARY KEY (DataInizio, ImportoIniziale)
);
INSERT INTO DetrazioniFigli VALUES ('1998-01-01 00:00:00', 0, 999999999999, 336000);
INSERT INTO DetrazioniFigli VALUES ('2002-01-01 00:00:00', 0, 51645.69, 516.46);
INSERT INTO DetrazioniFigli VALUES ('2002-01-01 00:00:00', 51645.69, 999999999999, 285.08);
INSERT INTO DetrazioniFigli VALUES ('2007-01-01 00:00:00', 0, 95000, 800);
INSERT INTO DetrazioniFigli VALUES ('2007-01-01 00:00:00', 95000, 999999999999, 0);

-- Detrazioni per altri familiari a carico: ImportoDetrazione fino al 2003 (lire 336.000 indicativo, euro
-- 285,08), DetrazioneAltri dal 2007 (750 x (80000 - R)/80000, qui 750 fino a 80000).
CREATE TABLE Detrazionialtrifamiliari (
    DataInizio        DATETIME NOT NULL,
    ImportoIniziale   CURRENCY NOT NULL,
    ImportoFinale     CURRENCY NOT NULL,
    ImportoDetrazione CURRENCY,
    DetrazioneAltri   CURRENCY,
    PRIMARY KEY (DataInizio, ImportoIniziale)
);
INSERT INTO Detrazionialtrifamiliari VALUES ('1998-01-01 00:00:00', 0, 999999999999, 336000, NULL);
INSERT INTO Detrazionialtrifamiliari VALUES ('2002-01-01 00:00:00', 0, 999999999999, 285.08, NULL);
INSERT INTO Detrazionialtrifamiliari VALUES ('2007-01-01 00:00:00', 0, 80000, NULL, 750);
INSERT INTO Detrazionialtrifamiliari VALUES ('2007-01-01 00:00:00', 80000, 999999999999, NULL, 0);

-- Deduzioni per i familiari a carico (2005-2006): coefficiente
-- (BaseCalcoloDeduzione + oneri + deduzioni - reddito) / BaseCalcoloDeduzione.
CREATE TABLE NotaxFamiglia (
    DataInizio                 DATETIME NOT NULL PRIMARY KEY,
    BaseCalcoloDeduzione       CURRENCY NOT NULL,
    DeduzioneConiuge           CURRENCY NOT NULL,
    DeduzionePerFiglio         CURRENCY NOT NULL,
    DeduzioneFiglioMenoTreAnni CURRENCY NOT NULL,
    DeduzioneAltriFamiliari    CURRENCY NOT NULL
);
INSERT INTO NotaxFamiglia VALUES ('2005-01-01 00:00:00', 78000, 3200, 2900, 3450, 2900);

-- Indici ISTAT e coefficienti di raccordo (rivalutazione, oggi non usata): presenti e vuote.
CREATE TABLE IndiciIstat (
    Anno  SMALLINT NOT NULL PRIMARY KEY,
    Media SINGLE
);
CREATE TABLE CoefficienteRaccordo (
    AnnoBase     SMALLINT NOT NULL,
    AnnoInizio   SMALLINT NOT NULL,
    AnnoFine     SMALLINT NOT NULL,
    Coefficiente SINGLE NOT NULL,
    PRIMARY KEY (AnnoBase, AnnoInizio)
);

-- Lette solo da una routine non chiamata su questo archivio: presenti e vuote.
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
