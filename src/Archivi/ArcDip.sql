-- ArcDip: schema dei dati dei docenti e tabelle di riferimento di CarDocRel (il build ne ricava Archivi/ArcDip.mdb, SQLite).
--
-- Convenzioni: date come testo 'yyyy-MM-dd HH:mm:ss', booleani 0/1.
-- Nessun docente: le tabelle dei dati personali nascono vuote. Le tabelle figlie rimandano ad
-- Anagrafe con cancellazione a cascata (attiva se la connessione imposta PRAGMA foreign_keys = ON).
-- Nessuna colonna porta il nome di una colonna calcolata del DataSet (C_Nomina, C_Scuola,
-- C_Mansione, C_CognomeNome, C_NomeMansione, C_ValidoCarriera, C_AnnoScolastico, C_DataInizio,
-- C_DataFine, C_Motivazione...).

-- Dati anagrafici. AnniPreruolo ... CodiceFiscale esistono solo nell'archivio (CaricaDati, LeggeDipende).
CREATE TABLE Anagrafe (
    CodiceLavoratore         TEXT(7) NOT NULL PRIMARY KEY,
    Cognome                  TEXT(100),
    Nome                     TEXT(100),
    DataNascita              DATETIME,
    Sesso                    TEXT(1),
    CodiceComuneNasc         TEXT(4),
    SiglaProvinciaNasc       TEXT(2),
    CodiceMansioneImmissione SMALLINT,
    Ruolo                    BIT DEFAULT 0,
    DataImmissioneGiuridica  DATETIME,
    DataImmissioneEconomica  DATETIME,
    DataCalcoloStipendio     DATETIME,
    DataCalcolo              DATETIME,
    AnniPreruolo             SMALLINT,
    MesiPreruolo             SMALLINT,
    GiorniPreruolo           SMALLINT,
    CKOrfanoDiGuerra         BIT DEFAULT 0,
    MeseCalcolo              SMALLINT,
    AnnoCalcolo              SMALLINT,
    Domicilio                TEXT(100),
    CodiceComuneRes          TEXT(4),
    CodiceFiscale            TEXT(16)
);

-- Servizi preruolo (nomine annuali o supplenze), uno per data d'inizio.
-- NomeClasseStipendio e AnnoClasseStipendio servono al ripristino da copia (FrmArchiviSalva).
CREATE TABLE ServiziPreruoloReligione (
    CodiceLavoratore    TEXT(7) NOT NULL REFERENCES Anagrafe (CodiceLavoratore) ON DELETE CASCADE ON UPDATE CASCADE,
    CodiceTipoNomina    TEXT(5) NOT NULL,
    CodiceMansione      SMALLINT,
    DataInizio          DATETIME NOT NULL,
    DataFine            DATETIME NOT NULL,
    OrarioSvolto        SMALLINT NOT NULL DEFAULT 0,
    CodiceTipoScuola    TEXT(5) NOT NULL,
    PossessoTitolo      BIT NOT NULL DEFAULT 0,
    RagioniStrutturali  BIT NOT NULL DEFAULT 0,
    OrarioMansione      SMALLINT,
    Anni                SMALLINT DEFAULT 0,
    Mesi                SMALLINT DEFAULT 0,
    Giorni              SMALLINT DEFAULT 0,
    NomeClasseStipendio TEXT(10),
    AnnoClasseStipendio SMALLINT,
    PRIMARY KEY (CodiceLavoratore, DataInizio)
);

-- Dati utili del preruolo per anno scolastico (CodiceAnno = anno d'inizio). OrarioSvolto esiste
-- solo nell'archivio.
CREATE TABLE DatiUtiliPreruoloReligione (
    CodiceLavoratore   TEXT(7) NOT NULL REFERENCES Anagrafe (CodiceLavoratore) ON DELETE CASCADE ON UPDATE CASCADE,
    CodiceAnno         SMALLINT NOT NULL,
    CodiceMansione     SMALLINT,
    CodiceMotivazione  SMALLINT,
    Giorni             SMALLINT,
    PossessoTitolo     BIT,
    ValidoCarriera     BIT,
    RagioniStrutturali BIT,
    MesiUtili          SMALLINT,
    OrarioSvolto       SMALLINT,
    PRIMARY KEY (CodiceLavoratore, CodiceAnno)
);

-- Date di carriera: una sola per codice (170 richiesta di ricostruzione, 171/172/173 titoli).
CREATE TABLE DateCarriera (
    CodiceLavoratore  TEXT(7) NOT NULL REFERENCES Anagrafe (CodiceLavoratore) ON DELETE CASCADE ON UPDATE CASCADE,
    DataCorrente      DATETIME NOT NULL,
    CodiceMotivazione SMALLINT NOT NULL,
    CKfornito         BIT,
    PRIMARY KEY (CodiceLavoratore, CodiceMotivazione)
);

-- Servizi di ruolo (maschera FrmServiziRuolo), uno per data d'inizio.
CREATE TABLE ServiziRuolo (
    CodiceLavoratore    TEXT(7) NOT NULL REFERENCES Anagrafe (CodiceLavoratore) ON DELETE CASCADE ON UPDATE CASCADE,
    DataInizio          DATETIME NOT NULL,
    CodiceMotivazione   SMALLINT,
    CodiceMansione      SMALLINT,
    OreMansione         SMALLINT,
    OrarioSvolto        SMALLINT,
    OreAggiuntive       SMALLINT,
    AnnoClasseStipendio SMALLINT,
    NomeClasseStipendio TEXT(10),
    PosizioneStipendio  SMALLINT,
    ImportoAdPersonam   CURRENCY,
    PRIMARY KEY (CodiceLavoratore, DataInizio)
);

-- Motivazioni delle righe di carriera, stipendi e dati utili.
CREATE TABLE TabMotivazione (
    CodiceMotivazione SMALLINT NOT NULL PRIMARY KEY,
    Motivazione       TEXT(120),
    Tipo              TEXT(10),
    NomeMotivazione   TEXT(60)
);
INSERT INTO TabMotivazione VALUES (1, 'Servizio di ruolo dalla data di immissione giuridica', 'Ruolo', 'Immissione in ruolo');
INSERT INTO TabMotivazione VALUES (4, 'Inizio del calcolo delle posizioni stipendiali fino al 1995', 'Carriera', 'Inizio calcolo posizioni');
INSERT INTO TabMotivazione VALUES (7, 'Servizio economico esaurito: anzianita'' tutta giuridica', 'Carriera', 'Anzianita'' tutta giuridica');
INSERT INTO TabMotivazione VALUES (31, 'Decorrenza di una nuova tabella degli stipendi', 'Stipendi', 'Nuova tabella stipendi');
INSERT INTO TabMotivazione VALUES (32, 'Elemento distinto della retribuzione (settembre 1992)', 'Stipendi', 'Elemento distinto retribuzione');
INSERT INTO TabMotivazione VALUES (33, 'Aumento contrattuale', 'Stipendi', 'Aumento contrattuale');
INSERT INTO TabMotivazione VALUES (34, 'Indennita'' di vacanza contrattuale', 'Stipendi', 'Vacanza contrattuale');
INSERT INTO TabMotivazione VALUES (36, 'Variazione dell''indennita'' integrativa speciale', 'Stipendi', 'Variazione contingenza');
INSERT INTO TabMotivazione VALUES (40, 'Variazione della retribuzione professionale docenti', 'Stipendi', 'Variazione compenso aggiuntivo');
INSERT INTO TabMotivazione VALUES (44, 'Passaggio degli importi dalla lira all''euro (1/1/2002)', 'Stipendi', 'Passaggio all''euro');
INSERT INTO TabMotivazione VALUES (100, 'Dato fornito dall''utente', 'Dato', 'Dato fornito');
INSERT INTO TabMotivazione VALUES (109, 'Passaggio alla posizione successiva sul servizio totale', 'Carriera', 'Posizione successiva');
INSERT INTO TabMotivazione VALUES (110, 'Inquadramento nelle posizioni stipendiali al 1/1/1996', 'Carriera', 'Inquadramento 1/1/1996');
INSERT INTO TabMotivazione VALUES (114, 'Situazione al 31/8/2000', 'Carriera', 'Situazione al 31/8/2000');
INSERT INTO TabMotivazione VALUES (115, 'Inquadramento DSGA dal 1/9/2000', 'Carriera', 'Inquadramento DSGA 1/9/2000');
INSERT INTO TabMotivazione VALUES (120, 'Anno valido per la carriera: 12 mesi utili', 'Preruolo', 'Anno valido');
INSERT INTO TabMotivazione VALUES (121, 'Anno non valido per la carriera', 'Preruolo', 'Anno non valido');
INSERT INTO TabMotivazione VALUES (122, 'Anno non valido: titolo di studio non posseduto', 'Preruolo', 'Anno non valido: manca il titolo');
INSERT INTO TabMotivazione VALUES (123, 'Anno valido con mesi utili ridotti (2012: 4 mesi, 2013: 8 mesi)', 'Preruolo', 'Anno valido, mesi ridotti');
INSERT INTO TabMotivazione VALUES (137, 'Cambio di posizione stipendiale', 'Carriera', 'Cambio posizione stipendiale');
INSERT INTO TabMotivazione VALUES (139, 'Rateo 1996 del riallineamento', 'Carriera', 'Rateo 1996');
INSERT INTO TabMotivazione VALUES (140, 'Rateo 1997 del riallineamento', 'Carriera', 'Rateo 1997');
INSERT INTO TabMotivazione VALUES (141, 'Calcolo iniziato dal 1/1/1981', 'Carriera', 'Inizio calcolo dal 1981');
INSERT INTO TabMotivazione VALUES (150, 'Anno di servizio preruolo valido', 'Preruolo', 'Anno di preruolo');
INSERT INTO TabMotivazione VALUES (170, 'Richiesta di ricostruzione di carriera per il riconoscimento del preruolo', 'Data', 'Richiesta ricostruzione carriera');
INSERT INTO TabMotivazione VALUES (171, 'Data di conseguimento del titolo per la scuola dell''infanzia e primaria', 'Data', 'Titolo scuola primaria');
INSERT INTO TabMotivazione VALUES (172, 'Data di conseguimento del titolo per la scuola secondaria', 'Data', 'Titolo scuola secondaria');
INSERT INTO TabMotivazione VALUES (173, 'Data di conseguimento della laurea', 'Data', 'Laurea');

-- Regioni (codici ISTAT), province e comuni (codice catastale di 4 caratteri): pochi esempi.
CREATE TABLE Regioni (
    CodiceRegione TEXT(2) NOT NULL PRIMARY KEY,
    Regione       TEXT(50)
);
INSERT INTO Regioni VALUES ('01', 'Piemonte');
INSERT INTO Regioni VALUES ('03', 'Lombardia');
INSERT INTO Regioni VALUES ('08', 'Emilia-Romagna');
INSERT INTO Regioni VALUES ('09', 'Toscana');
INSERT INTO Regioni VALUES ('12', 'Lazio');
INSERT INTO Regioni VALUES ('15', 'Campania');
INSERT INTO Regioni VALUES ('16', 'Puglia');
INSERT INTO Regioni VALUES ('19', 'Sicilia');

CREATE TABLE Province (
    Sigla         TEXT(2) NOT NULL PRIMARY KEY,
    Provincia     TEXT(50),
    CodiceRegione TEXT(2)
);
INSERT INTO Province VALUES ('BA', 'Bari', '16');
INSERT INTO Province VALUES ('BO', 'Bologna', '08');
INSERT INTO Province VALUES ('FI', 'Firenze', '09');
INSERT INTO Province VALUES ('MI', 'Milano', '03');
INSERT INTO Province VALUES ('NA', 'Napoli', '15');
INSERT INTO Province VALUES ('PA', 'Palermo', '19');
INSERT INTO Province VALUES ('RM', 'Roma', '12');
INSERT INTO Province VALUES ('TO', 'Torino', '01');

-- NomeComune ripete Comune: la scheda anagrafica legge l'una e l'altra colonna.
CREATE TABLE Comuni (
    CodiceComune TEXT(4) NOT NULL PRIMARY KEY,
    Comune       TEXT(60),
    NomeComune   TEXT(60),
    CAP          TEXT(5),
    Sigla        TEXT(2)
);
INSERT INTO Comuni VALUES ('A662', 'Bari', 'Bari', '70100', 'BA');
INSERT INTO Comuni VALUES ('A944', 'Bologna', 'Bologna', '40100', 'BO');
INSERT INTO Comuni VALUES ('D612', 'Firenze', 'Firenze', '50100', 'FI');
INSERT INTO Comuni VALUES ('F205', 'Milano', 'Milano', '20100', 'MI');
INSERT INTO Comuni VALUES ('F839', 'Napoli', 'Napoli', '80100', 'NA');
INSERT INTO Comuni VALUES ('G273', 'Palermo', 'Palermo', '90100', 'PA');
INSERT INTO Comuni VALUES ('H501', 'Roma', 'Roma', '00100', 'RM');
INSERT INTO Comuni VALUES ('L219', 'Torino', 'Torino', '10100', 'TO');
