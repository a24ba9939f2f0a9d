-- Schema della base dati SQLite di FACTURAprj.
-- Importi NUMERIC, date DATETIME (testo ISO-8601), AnnoCont con affinita' testo.
-- Le righe dei documenti e le scadenze si cancellano con la testata (ON DELETE CASCADE).

CREATE TABLE AnagDitta (
    IDaz INTEGER PRIMARY KEY AUTOINCREMENT,
    TipoAz SMALLINT, DescrAz1 NVARCHAR(40), DescrAz2 NVARCHAR(40), IndirizzoAz NVARCHAR(50), ComuneAz NVARCHAR(50),
    CAPAz NVARCHAR(5), ProvAz NVARCHAR(2), CodFisAz NVARCHAR(16), PivaAz NVARCHAR(11),
    Tel1Az NVARCHAR(15), Tel2Az NVARCHAR(15), FaxAz NVARCHAR(15), EmailAz NVARCHAR(50), WebAz NVARCHAR(50),
    CassaPrev BIT, CassaPrevPC DOUBLE, IvaCassaPrev INTEGER REFERENCES Iva (IDiva), AliqCassaPrev INTEGER, DescrCassaPrev NVARCHAR(50),
    ContribInps BIT, RivInpsPC DOUBLE, IvaRivInps INTEGER REFERENCES Iva (IDiva), AliqRivInps INTEGER, DescrRivInps NVARCHAR(50),
    RitAcconto BIT, RitAccPC DOUBLE, ImponRitAccPC DOUBLE, DescrRitAcc NVARCHAR(50), ImpPrevSoggettoRA BIT,
    Enasarco BIT, RitEnasarcoPC DOUBLE, DescrEnasarco NVARCHAR(50),
    RegimeMinimi BIT, DesRegimeMin TEXT, MarcaBollo BIT, MarcaBolloImp NUMERIC, ImpMinMarca NUMERIC, DesMarca NVARCHAR(50),
    LogoAz BLOB, LogoPath TEXT
);

CREATE TABLE Sedi (
    IDsede INTEGER PRIMARY KEY AUTOINCREMENT,
    CodSede NVARCHAR(3), DescrSede NVARCHAR(50)
);

CREATE TABLE Contatori (
    IDcont INTEGER PRIMARY KEY AUTOINCREMENT,
    AnnoCont VARCHAR(4) NOT NULL,
    RIFsede INTEGER REFERENCES Sedi (IDsede),
    ContFatt INTEGER NOT NULL DEFAULT 0, SuffissoFatt BIT DEFAULT 0, NrAsFatt BIT DEFAULT 0,
    ContNoteCr INTEGER NOT NULL DEFAULT 0, SuffissoNoteCr BIT DEFAULT 0,
    ContFattPf INTEGER NOT NULL DEFAULT 0, SuffissoFattPf BIT DEFAULT 0,
    ContPrev INTEGER NOT NULL DEFAULT 0, SuffissoPrev BIT DEFAULT 0,
    ContRicFis INTEGER NOT NULL DEFAULT 0, SuffissoRicFis BIT DEFAULT 0,
    ContRicSan INTEGER NOT NULL DEFAULT 0, SuffissoRicSan BIT DEFAULT 0,
    SuffFattSede BIT DEFAULT 0, SuffNoteCrSede BIT DEFAULT 0, SuffFattPfSede BIT DEFAULT 0,
    SuffPrevSede BIT DEFAULT 0, SuffRicFisSede BIT DEFAULT 0, SuffRicSanSede BIT DEFAULT 0,
    UNIQUE (AnnoCont, RIFsede)
);

CREATE TABLE ComuniIT (
    IDComune NVARCHAR(50) NOT NULL PRIMARY KEY,
    Comune NVARCHAR(50), Provincia NVARCHAR(2), Regione NVARCHAR(3), CAP NVARCHAR(5), CodCat NVARCHAR(4)
);

CREATE TABLE StatiEsteri (
    IDStato INTEGER PRIMARY KEY AUTOINCREMENT,
    CodStato TEXT, Denominazione TEXT, CodiceCat TEXT
);

CREATE TABLE Clienti (
    IDCliente INTEGER PRIMARY KEY AUTOINCREMENT,
    Titolo NVARCHAR(10), Descr1 NVARCHAR(40), Descr2 NVARCHAR(40), Indirizzo NVARCHAR(50),
    RifComune NVARCHAR(50), CAPcli NVARCHAR(5), PROVcli NVARCHAR(2), ComuneEstero NVARCHAR(50),
    RifNazione INTEGER, CodFis NVARCHAR(16), PIVA NVARCHAR(11), RifTipo BIT DEFAULT 0,
    Tel1 NVARCHAR(15), Tel2 NVARCHAR(15), Cell NVARCHAR(15), Fax NVARCHAR(15), Email NVARCHAR(50), Web NVARCHAR(50),
    NoteCli TEXT, BancaClie NVARCHAR(50), IBANclie NVARCHAR(27), ComuneBancaClie NVARCHAR(50), IndirBancaClie NVARCHAR(50),
    CABclie NVARCHAR(5), ABIClie NVARCHAR(5), Sex CHAR(1), BirthDate DATETIME, LuogoNasc SMALLINT,
    ComuneNasc NVARCHAR(50), StatoEstNasc INTEGER
);

CREATE TABLE ContattiCli (
    IDref INTEGER PRIMARY KEY AUTOINCREMENT,
    NomRef TEXT, TelRef TEXT, CellRef TEXT,
    RifCli INTEGER REFERENCES Clienti (IDCliente) ON DELETE CASCADE
);

CREATE TABLE Banche (
    IDbanca INTEGER PRIMARY KEY AUTOINCREMENT,
    CodABI NVARCHAR(5), CodCAB NVARCHAR(5), DesBanca NVARCHAR(50) NOT NULL, IndirBanca NVARCHAR(50),
    ComuneBanca NVARCHAR(50), IBAN NVARCHAR(27), ImpEntrate NUMERIC, ImpUscite NUMERIC
);

CREATE TABLE Iva (
    IDiva INTEGER PRIMARY KEY AUTOINCREMENT,
    CodIva NVARCHAR(5), DescrIva NVARCHAR(25), AliqIva DOUBLE
);

CREATE TABLE UnMisura (
    IDum INTEGER PRIMARY KEY AUTOINCREMENT,
    DesUm NVARCHAR(5)
);

CREATE TABLE TipoPagamento (
    IDpag INTEGER PRIMARY KEY AUTOINCREMENT,
    CODpag SMALLINT NOT NULL, DESpag NVARCHAR(30) NOT NULL, CodRid NVARCHAR(5) NOT NULL
);

CREATE TABLE Prestazioni (
    IDprest INTEGER PRIMARY KEY AUTOINCREMENT,
    DescrPrest TEXT, RifUm INTEGER REFERENCES UnMisura (IDum), DefPrezzo NUMERIC,
    DefIvaRif INTEGER REFERENCES Iva (IDiva), Segno CHAR(1) NOT NULL
);

CREATE TABLE TipiDoc (
    IDtd INTEGER PRIMARY KEY,
    DesTipoDoc TEXT
);

CREATE TABLE TabScadenze (
    CodScadenza CHAR(2) NOT NULL PRIMARY KEY,
    DesScadenza TEXT
);

CREATE TABLE DocTestata (
    IDdoc INTEGER PRIMARY KEY AUTOINCREMENT,
    TipoDoc INTEGER, RifCliente INTEGER REFERENCES Clienti (IDCliente), NrDoc INTEGER, NrDocExt NVARCHAR(15),
    DataDoc DATETIME, AnnoDoc INTEGER, RifSede INTEGER REFERENCES Sedi (IDsede), ImpTotale NUMERIC, NoteAgg TEXT,
    RifBanca INTEGER REFERENCES Banche (IDbanca), Cpag1 INTEGER, Cpag2 CHAR(2), Cpag3 SMALLINT, DesPag TEXT, CodPag CHAR(4),
    RifNota TEXT, Definitivo BIT DEFAULT 0
);

-- Le chiavi esterne si numerano dall'ultima: RifDoc e' la 1 (FK_DocDettaglio_1_0).
CREATE TABLE DocDettaglio (
    IDdet INTEGER PRIMARY KEY AUTOINCREMENT,
    RifDoc INTEGER REFERENCES DocTestata (IDdoc) ON DELETE CASCADE,
    DescRiga TEXT, RifUms INTEGER REFERENCES UnMisura (IDum), Quant DOUBLE, ImpUn NUMERIC, Sconto INTEGER,
    InpNetto NUMERIC, RifIva INTEGER, ImpIva NUMERIC, Totale NUMERIC, TRiga CHAR(2)
);

CREATE TABLE Pagamenti (
    IDpag INTEGER PRIMARY KEY AUTOINCREMENT,
    RifDoc INTEGER REFERENCES DocTestata (IDdoc) ON DELETE CASCADE,
    DataScad DATETIME, Importo NUMERIC, FlgPagato BIT DEFAULT 0, ImpPagato NUMERIC, ImpAccred NUMERIC, ImpResiduo NUMERIC
);

CREATE TABLE RfisTestata (
    IDdoc INTEGER PRIMARY KEY AUTOINCREMENT,
    TipoDoc INTEGER, RifCliente INTEGER REFERENCES Clienti (IDCliente), NrDoc INTEGER, NrDocExt NVARCHAR(15),
    DataDoc DATETIME, AnnoDoc INTEGER, NoteAgg TEXT, RifTipoPag INTEGER, Pagato BIT DEFAULT 0, ImpTotale NUMERIC,
    RifSede INTEGER REFERENCES Sedi (IDsede)
);

CREATE TABLE RfisDettaglio (
    IDdet INTEGER PRIMARY KEY AUTOINCREMENT,
    RifDoc INTEGER REFERENCES RfisTestata (IDdoc) ON DELETE CASCADE,
    DescRiga TEXT, RifUms INTEGER, Quant DOUBLE, ImpUn NUMERIC, InpNetto NUMERIC, RifIva INTEGER, ImpIva NUMERIC,
    Totale NUMERIC, TRiga CHAR(2)
);

CREATE TABLE PrimaNota (
    IDprnota INTEGER PRIMARY KEY AUTOINCREMENT,
    DataPrNota DATETIME, AnnoPN INTEGER, Destinazione CHAR(1), TipoOp CHAR(1), Importo NUMERIC,
    ImpECassa NUMERIC, ImUCassa NUMERIC, ImpEBanca NUMERIC, ImpUBanca NUMERIC,
    RifBanca INTEGER REFERENCES Banche (IDbanca), RifDoc INTEGER, DescrOp TEXT
);

INSERT INTO TipiDoc (IDtd, DesTipoDoc) VALUES
    (1, 'Fatture'), (2, 'Fatture proforma'), (3, 'Note di credito'), (4, 'Preventivi'),
    (5, 'Ricevute fiscali'), (6, 'Ricevute sanitarie');

-- Prima cifra: numero di rate (0 = rata unica); seconda: mesi alla prima rata, o 2-9 per la rata unica differita.
INSERT INTO TabScadenze (CodScadenza, DesScadenza) VALUES
    ('00', 'a vista'), ('10', 'data fattura'), ('02', '15 gg'), ('03', '30 gg'), ('04', '45 gg'), ('05', '60 gg'),
    ('06', '75 gg'), ('07', '90 gg'), ('08', '120 gg'), ('09', '150 gg'), ('21', '30/60 gg'), ('22', '60/90 gg'),
    ('31', '30/60/90 gg'), ('32', '60/90/120 gg'), ('41', '30/60/90/120 gg'), ('61', '30/60/90/120/150/180 gg');

INSERT INTO ComuniIT (IDComune, Comune, Provincia, Regione, CAP, CodCat) VALUES
    ('001272', 'Torino', 'TO', 'PIE', '10100', 'L219'),
    ('007003', 'Aosta', 'AO', 'VDA', '11100', 'A326'),
    ('010025', 'Genova', 'GE', 'LIG', '16100', 'D969'),
    ('015146', 'Milano', 'MI', 'LOM', '20100', 'F205'),
    ('016024', 'Bergamo', 'BG', 'LOM', '24100', 'A794'),
    ('017029', 'Brescia', 'BS', 'LOM', '25100', 'B157'),
    ('021008', 'Bolzano', 'BZ', 'TAA', '39100', 'A952'),
    ('022205', 'Trento', 'TN', 'TAA', '38100', 'L378'),
    ('023091', 'Verona', 'VR', 'VEN', '37100', 'L781'),
    ('027042', 'Venezia', 'VE', 'VEN', '30100', 'L736'),
    ('028060', 'Padova', 'PD', 'VEN', '35100', 'G224'),
    ('032006', 'Trieste', 'TS', 'FVG', '34100', 'L424'),
    ('037006', 'Bologna', 'BO', 'EMR', '40100', 'A944'),
    ('048017', 'Firenze', 'FI', 'TOS', '50100', 'D612'),
    ('050026', 'Pisa', 'PI', 'TOS', '56100', 'G702'),
    ('054039', 'Perugia', 'PG', 'UMB', '06100', 'G478'),
    ('042002', 'Ancona', 'AN', 'MAR', '60100', 'A271'),
    ('058091', 'Roma', 'RM', 'LAZ', '00100', 'H501'),
    ('066049', 'L''Aquila', 'AQ', 'ABR', '67100', 'A345'),
    ('063049', 'Napoli', 'NA', 'CAM', '80100', 'F839'),
    ('065116', 'Salerno', 'SA', 'CAM', '84100', 'H703'),
    ('072006', 'Bari', 'BA', 'PUG', '70100', 'A662'),
    ('076063', 'Potenza', 'PZ', 'BAS', '85100', 'G942'),
    ('079023', 'Catanzaro', 'CZ', 'CAL', '88100', 'C352'),
    ('082053', 'Palermo', 'PA', 'SIC', '90100', 'G273'),
    ('087015', 'Catania', 'CT', 'SIC', '95100', 'C351'),
    ('092009', 'Cagliari', 'CA', 'SAR', '09100', 'B354');

INSERT INTO StatiEsteri (CodStato, Denominazione, CodiceCat) VALUES
    ('AL', 'Albania', 'Z100'), ('AT', 'Austria', 'Z102'), ('BE', 'Belgio', 'Z103'), ('FR', 'Francia', 'Z110'),
    ('DE', 'Germania', 'Z112'), ('GB', 'Regno Unito', 'Z114'), ('GR', 'Grecia', 'Z115'), ('NL', 'Paesi Bassi', 'Z126'),
    ('PL', 'Polonia', 'Z127'), ('PT', 'Portogallo', 'Z128'), ('RO', 'Romania', 'Z129'), ('ES', 'Spagna', 'Z131'),
    ('CH', 'Svizzera', 'Z133'), ('UA', 'Ucraina', 'Z138'), ('CN', 'Cina', 'Z210'), ('MA', 'Marocco', 'Z330'),
    ('US', 'Stati Uniti d''America', 'Z404'), ('AR', 'Argentina', 'Z600'), ('BR', 'Brasile', 'Z602');
