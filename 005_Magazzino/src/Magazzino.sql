-- Magazzino.accdb as a SQLite database (read through the OleDb stand-in in stubs/OleDb): the tables the
-- program uses and the rows it expects to find. Yes/No -> BOOLEAN, Date/Time -> DATETIME (stored as
-- 'yyyy-MM-dd HH:mm:ss'), Long -> INTEGER, Integer -> SMALLINT, Double -> REAL, Text/Memo -> TEXT COLLATE NOCASE,
-- AutoNumber -> INTEGER PRIMARY KEY AUTOINCREMENT. No FOREIGN KEYs: the program deletes headers before lines.
CREATE TABLE Anagrafiche (
  CodAnagrafica INTEGER PRIMARY KEY AUTOINCREMENT,
  Nominativo TEXT COLLATE NOCASE,
  Cognome TEXT COLLATE NOCASE,
  Descrizione TEXT COLLATE NOCASE,
  Descrizione2 TEXT COLLATE NOCASE,
  RigaNominativo TEXT COLLATE NOCASE,
  RCod_Documento INTEGER,
  Codice_Documento TEXT COLLATE NOCASE,
  Indirizzo TEXT COLLATE NOCASE,
  CAP TEXT COLLATE NOCASE,
  Provincia TEXT COLLATE NOCASE,
  Citta TEXT COLLATE NOCASE,
  Email TEXT COLLATE NOCASE,
  Cellulare TEXT COLLATE NOCASE,
  Telefono TEXT COLLATE NOCASE,
  Sconto REAL,
  NoteAnagrafica TEXT COLLATE NOCASE,
  RCodNazionalita INTEGER,
  CittaNascita TEXT COLLATE NOCASE,
  DataNascita DATETIME,
  Sesso BOOLEAN DEFAULT 0,
  CapNascita TEXT COLLATE NOCASE,
  Fido TEXT COLLATE NOCASE,
  ProvinciaNascita TEXT COLLATE NOCASE,
  CodFiscale TEXT COLLATE NOCASE,
  PersonaFisica BOOLEAN DEFAULT 0,
  EsenteIva BOOLEAN DEFAULT 0,
  IvaPredefinita REAL,
  Listino INTEGER,
  Cliente BOOLEAN DEFAULT 0,
  Fornitore BOOLEAN DEFAULT 0,
  Trasportatore BOOLEAN DEFAULT 0,
  Personale BOOLEAN DEFAULT 0,
  Mediatore BOOLEAN DEFAULT 0,
  Vettore BOOLEAN DEFAULT 0,
  Agente BOOLEAN DEFAULT 0,
  Username TEXT COLLATE NOCASE,
  Password TEXT COLLATE NOCASE,
  Partiva TEXT COLLATE NOCASE
);
CREATE TABLE Tipo_Documento (
  Cod_Documento INTEGER PRIMARY KEY,
  Descrizione TEXT COLLATE NOCASE,
  SIGLA TEXT COLLATE NOCASE
);
CREATE TABLE Nazionalita (
  CodNazionalita INTEGER PRIMARY KEY,
  Nazionalita TEXT COLLATE NOCASE,
  NA_SIGLA TEXT COLLATE NOCASE,
  NA_AREA TEXT COLLATE NOCASE
);
CREATE TABLE Articoli (
  CodArticolo INTEGER PRIMARY KEY AUTOINCREMENT,
  Descrizione TEXT COLLATE NOCASE,
  CodiceBarre TEXT COLLATE NOCASE,
  CodiceArticolo TEXT COLLATE NOCASE,
  RcodPosizMagazzino INTEGER,
  RcodMagazzino INTEGER,
  RcodCatMerceologica INTEGER,
  RcodSottoCatMerceologica INTEGER,
  RcodFornitore INTEGER,
  UnitaMisura TEXT COLLATE NOCASE,
  Peso REAL,
  Capienza TEXT COLLATE NOCASE,
  DataInserimento DATETIME,
  DataUltimaModifica DATETIME,
  DataScadenza DATETIME,
  PrezzoAcquisto REAL,
  RicaricoBase INTEGER,
  PrezzoVendita REAL,
  Iva REAL,
  NoteArticolo TEXT COLLATE NOCASE,
  Giacenza INTEGER,
  ScortaMinima INTEGER,
  Novita BOOLEAN DEFAULT 0,
  Web BOOLEAN DEFAULT 0,
  Listino1 REAL,
  Listino2 REAL,
  Listino3 REAL,
  Listino4 REAL,
  Listino5 REAL,
  Listino6 REAL,
  Sconto1 REAL
);
CREATE TABLE PosizioneMagazzino (
  CodPosizioneMagazzino INTEGER PRIMARY KEY AUTOINCREMENT,
  Descrizione TEXT COLLATE NOCASE,
  NotePosizione TEXT COLLATE NOCASE
);
CREATE TABLE Magazzino (
  CodMagazzino INTEGER PRIMARY KEY AUTOINCREMENT,
  Descrizione TEXT COLLATE NOCASE,
  Localita TEXT COLLATE NOCASE,
  Indirizzo TEXT COLLATE NOCASE,
  Telefono TEXT COLLATE NOCASE,
  NoteMagazzino TEXT COLLATE NOCASE
);
CREATE TABLE Categoria_Merceologica (
  Codice_Categoria INTEGER PRIMARY KEY AUTOINCREMENT,
  Descrizione_Categoria TEXT COLLATE NOCASE,
  NoteCategoria TEXT COLLATE NOCASE,
  ImgCategoria TEXT COLLATE NOCASE,
  IcoCategoria TEXT COLLATE NOCASE,
  DescCateg TEXT COLLATE NOCASE
);
CREATE TABLE SottoCategoria_Merc (
  Codice_Sottocategoria INTEGER PRIMARY KEY AUTOINCREMENT,
  Descrizione_Sottocategoria TEXT COLLATE NOCASE,
  NoteSottoCategoria TEXT COLLATE NOCASE
);
CREATE TABLE RigheCategoria (
  ID INTEGER PRIMARY KEY AUTOINCREMENT,
  RcodCategoria INTEGER,
  RcodSottoCategoria INTEGER
);
CREATE TABLE Supercategorie (
  CodSupercategoria INTEGER PRIMARY KEY AUTOINCREMENT,
  Supercategoria TEXT COLLATE NOCASE,
  img TEXT COLLATE NOCASE,
  Codice_Categoriaeg TEXT COLLATE NOCASE
);
CREATE TABLE righeSupercategoria (
  RCodSupercategoria INTEGER,
  RcodCategoria INTEGER
);
CREATE TABLE Tipologie (
  CodTipologia INTEGER PRIMARY KEY AUTOINCREMENT,
  DescTipologia TEXT COLLATE NOCASE
);
CREATE TABLE TipologieRighe (
  Rcodarticolo INTEGER,
  RcodTipologia INTEGER
);
CREATE TABLE Giacenze (
  CodGiacenza INTEGER PRIMARY KEY AUTOINCREMENT,
  RcodArticolo INTEGER,
  RcodMagazzino INTEGER,
  Giacenza REAL,
  RcodTipologia INTEGER
);
CREATE TABLE Stampa (
  CoDdocumento INTEGER PRIMARY KEY AUTOINCREMENT,
  RcodCliente INTEGER,
  Data DATETIME,
  Riferimento TEXT COLLATE NOCASE,
  TipoStampa TEXT COLLATE NOCASE,
  Note TEXT COLLATE NOCASE,
  UsoInterno TEXT COLLATE NOCASE,
  TOTImponibile REAL,
  SpeseSpedizione REAL,
  Iva1 TEXT COLLATE NOCASE,
  Iva2 TEXT COLLATE NOCASE,
  Iva3 TEXT COLLATE NOCASE,
  Iva4 TEXT COLLATE NOCASE,
  TotIva1 REAL,
  TotIva2 REAL,
  TotIva3 REAL,
  TotIva4 REAL,
  TotaleFattura REAL,
  Progressivo INTEGER,
  TotIva REAL,
  Pagato BOOLEAN DEFAULT 0,
  RcodDDT INTEGER,
  RcodVettore INTEGER,
  Colli REAL,
  AspettoEsterioreBeni TEXT COLLATE NOCASE,
  TrasportoAmezzo TEXT COLLATE NOCASE,
  Sospesa BOOLEAN DEFAULT 0,
  RcodPagamento INTEGER,
  LuogoDestinazione TEXT COLLATE NOCASE,
  Saldo BOOLEAN DEFAULT 0,
  CausaleTrasporto TEXT COLLATE NOCASE,
  ToTSconto REAL,
  PercSconto REAL,
  ScorporoIva1 TEXT COLLATE NOCASE,
  ScorporoIva2 TEXT COLLATE NOCASE,
  ScorporoIva3 TEXT COLLATE NOCASE,
  PercScorporoIva1 TEXT COLLATE NOCASE,
  PercScorporoIva2 TEXT COLLATE NOCASE,
  PercScorporoIva3 TEXT COLLATE NOCASE,
  TOTImporto REAL,
  CodRicerca INTEGER
);
CREATE TABLE RigheDocumento (
  CodRIgaDOcumento INTEGER PRIMARY KEY AUTOINCREMENT,
  RCoDdocumento INTEGER,
  NumRiga SMALLINT,
  RcodArticolo INTEGER,
  CodiceArticolo TEXT COLLATE NOCASE,
  Descrizione TEXT COLLATE NOCASE,
  UnitaMisura TEXT COLLATE NOCASE,
  Quantita REAL,
  Prezzo REAL,
  Sconto1 REAL,
  Sconto2 REAL,
  Importo REAL,
  Iva REAL,
  Imponibile REAL,
  ScorporoIva1 REAL,
  ScorporoIva2 REAL,
  ScorporoIva3 REAL,
  PercScorporoIva1 REAL,
  PercScorporoIva2 REAL,
  PercScorporoIva3 REAL,
  RcodTipologia INTEGER,
  DescTipologia TEXT COLLATE NOCASE
);
CREATE TABLE Anagrafica_Azienda (
  Anno TEXT COLLATE NOCASE,
  RagioneSociale TEXT COLLATE NOCASE,
  Descrizione TEXT COLLATE NOCASE,
  Descrizione2 TEXT COLLATE NOCASE,
  Codice_Fiscale TEXT COLLATE NOCASE,
  PartitaIva TEXT COLLATE NOCASE,
  Indirizzo TEXT COLLATE NOCASE,
  Citta TEXT COLLATE NOCASE,
  Cap TEXT COLLATE NOCASE,
  Provincia TEXT COLLATE NOCASE,
  Telefono2 TEXT COLLATE NOCASE,
  Telefono TEXT COLLATE NOCASE,
  Fax TEXT COLLATE NOCASE,
  Email TEXT COLLATE NOCASE,
  IndirizzoInternet TEXT COLLATE NOCASE,
  Immagine_Logo TEXT COLLATE NOCASE,
  CodiceFiscale TEXT COLLATE NOCASE,
  NoteAzienda TEXT COLLATE NOCASE,
  Capitale_Sociale REAL,
  Iscrizione_CCIAA TEXT COLLATE NOCASE,
  Nr_Iscrizione_CCIAA TEXT COLLATE NOCASE,
  Data_Iscrizione_CCIAA DATETIME,
  Ufficio_Iva TEXT COLLATE NOCASE,
  Inizio_Attivita DATETIME,
  Codice_Attivita TEXT COLLATE NOCASE,
  Descrizione_Attivita TEXT COLLATE NOCASE,
  Legale_Rapp TEXT COLLATE NOCASE,
  Residenza_Rapp TEXT COLLATE NOCASE,
  Indirizzo_Rapp TEXT COLLATE NOCASE,
  Cap_Rapp TEXT COLLATE NOCASE,
  Prov_Rapp TEXT COLLATE NOCASE,
  Luogo_Nasc_Rapp TEXT COLLATE NOCASE,
  Pr_Luo_Nasc_Rapp TEXT COLLATE NOCASE,
  Data_Nasc_Rapp DATETIME,
  Sesso_Rapp TEXT COLLATE NOCASE,
  Cod_Fisc_Rapp TEXT COLLATE NOCASE,
  Telefono_Rapp TEXT COLLATE NOCASE,
  Numero_Copie_Documenti INTEGER,
  Numero_Registrazione_Prima_Nota_Generale INTEGER,
  Causale_Incasso_Automatica TEXT COLLATE NOCASE,
  Causale_Pagamento_Automatica TEXT COLLATE NOCASE,
  Versamento_Iva INTEGER,
  Credito_Iva_Inizio_Anno REAL,
  Credito_Iva_Periodo_Precedente REAL,
  Progressivo_Libro_Giornale INTEGER,
  Data_Libro_Giornale DATETIME,
  Valuta_di_Conto TEXT COLLATE NOCASE,
  Simbolo_Valuta_Conto TEXT COLLATE NOCASE,
  Cambio_Lira_Euro REAL,
  Decimali_Quantita INTEGER
);
CREATE TABLE ModalitaPagamento (
  CodPagamento INTEGER PRIMARY KEY AUTOINCREMENT,
  ModalitaPagamento TEXT COLLATE NOCASE,
  GiorniRitardo INTEGER
);
CREATE VIEW Vettori AS SELECT CodAnagrafica AS CodVettore, Nominativo FROM Anagrafiche WHERE Vettore <> 0;
CREATE TABLE TestataCarico (
  CodDocumento INTEGER PRIMARY KEY AUTOINCREMENT,
  RcodFornitore INTEGER,
  RcodMagazzino INTEGER,
  RcodPagamento INTEGER,
  TipoDocumento TEXT COLLATE NOCASE,
  NumDocumento INTEGER,
  DataCarico DATETIME,
  NoteCarico TEXT COLLATE NOCASE,
  Imponibile REAL,
  TOTiva REAL,
  Totale REAL,
  Pagato BOOLEAN DEFAULT 0,
  Contante REAL
);
CREATE TABLE RigheCarico (
  CodRigaCarico INTEGER PRIMARY KEY AUTOINCREMENT,
  RcodCarico INTEGER,
  RcodArticolo INTEGER,
  CodiceArticolo TEXT COLLATE NOCASE,
  NumRiga SMALLINT,
  Descrizione TEXT COLLATE NOCASE,
  UnitaMisura TEXT COLLATE NOCASE,
  Quantita REAL,
  Prezzo REAL,
  Sconto1 REAL,
  Sconto2 REAL,
  Importo REAL,
  IVa REAL,
  Imponibile REAL,
  RcodTipologia INTEGER,
  DescTipologia TEXT COLLATE NOCASE,
  NumOrdine INTEGER,
  Sconto REAL,
  TOTiva REAL
);
CREATE TABLE TestataSCarico (
  CodDocumento INTEGER PRIMARY KEY AUTOINCREMENT,
  DataVendita DATETIME,
  TOTscontrino REAL,
  Contante REAL,
  RcodCliente INTEGER,
  NumeroDocumento INTEGER,
  RestoCOntante REAL,
  RcodPersonale INTEGER
);
CREATE TABLE RigheSCarico (
  CodRIgaDOcumento INTEGER PRIMARY KEY AUTOINCREMENT,
  RcodDocumento INTEGER,
  RcodArticolo INTEGER,
  CodiceArticolo TEXT COLLATE NOCASE,
  Descrizione TEXT COLLATE NOCASE,
  UnitaMisura TEXT COLLATE NOCASE,
  Quantita REAL,
  Prezzo REAL,
  Sconto1 REAL,
  Sconto2 REAL,
  IVa REAL,
  Imponibile REAL,
  Importo REAL,
  Totale REAL,
  PrezzoFisso REAL,
  NumOrdine INTEGER,
  Movimento TEXT COLLATE NOCASE,
  RcodTipologia INTEGER,
  DescTipologia TEXT COLLATE NOCASE
);
CREATE TABLE TestataOrdine (
  CodOrdine INTEGER PRIMARY KEY AUTOINCREMENT,
  RCodFornitore INTEGER,
  Data DATETIME,
  Progressivo INTEGER,
  RcodPagamento INTEGER,
  LuogoDestinazione TEXT COLLATE NOCASE,
  TrasportoAmezzo TEXT COLLATE NOCASE,
  Validita DATETIME
);
CREATE TABLE RigheOrdine (
  CodRigaOrdine INTEGER PRIMARY KEY AUTOINCREMENT,
  RcodOrdine INTEGER,
  RcodArticolo INTEGER,
  Descrizione TEXT COLLATE NOCASE,
  Quantita REAL
);
CREATE TABLE OrdiniClienti (
  CodOrdineCliente INTEGER PRIMARY KEY AUTOINCREMENT,
  RcodCliente INTEGER,
  Notizie TEXT COLLATE NOCASE,
  DataOrdine DATETIME
);
CREATE TABLE OrdiniRighe (
  CodRigaOrdine INTEGER PRIMARY KEY AUTOINCREMENT,
  RcodOrdine INTEGER,
  RcodArticolo INTEGER,
  Numero INTEGER,
  Evaso BOOLEAN DEFAULT 0,
  DescArticolo TEXT COLLATE NOCASE
);
CREATE TABLE Forniture (
  CodFornitura INTEGER PRIMARY KEY AUTOINCREMENT,
  RcodArticolo INTEGER,
  RcodFornitore INTEGER,
  RcodMagazzino INTEGER,
  Prezzo REAL,
  Sconto REAL,
  IVa REAL,
  NoteFornitura TEXT COLLATE NOCASE,
  Totale REAL,
  Codice TEXT COLLATE NOCASE
);
CREATE TABLE sconti_E_Promozioni (
  RcodArticolo INTEGER,
  PrezzoFisso REAL,
  dal DATETIME,
  al DATETIME,
  sconto1 REAL,
  sconto2 REAL
);
CREATE TABLE Componenti (
  CodComponente INTEGER PRIMARY KEY AUTOINCREMENT,
  RcodArticolo INTEGER,
  RcodArticoloComp INTEGER,
  Quantita REAL,
  UnitaMisura TEXT COLLATE NOCASE,
  codice TEXT COLLATE NOCASE,
  Descrizione TEXT COLLATE NOCASE
);
CREATE TABLE ProdottiCorrelati (
  Rcodarticolo INTEGER,
  RcodArticoloCorrelato INTEGER
);
CREATE TABLE ImmaginiArticoli (
  CodImmagineArticolo INTEGER PRIMARY KEY AUTOINCREMENT,
  RcodArticolo INTEGER,
  ImmagineMini TEXT COLLATE NOCASE,
  immagineMaxi TEXT COLLATE NOCASE,
  DataInserimento DATETIME,
  ImmagineLista BOOLEAN DEFAULT 0
);
CREATE TABLE ArticoliCancellati (
  Rcodarticolo INTEGER
);
CREATE TABLE Pedane (
  CodPedana INTEGER PRIMARY KEY AUTOINCREMENT,
  Descrizione TEXT COLLATE NOCASE,
  NotePedana TEXT COLLATE NOCASE,
  Prezzo REAL,
  Giacenza REAL
);
CREATE TABLE TestataVendita_Pedane (
  codVendita INTEGER PRIMARY KEY AUTOINCREMENT,
  RcodTrasportatore INTEGER,
  RcodPedana INTEGER,
  Data DATETIME,
  Prezzo REAL,
  QuantitaData REAL,
  QuantitaRicevuta REAL,
  NoteVendita TEXT COLLATE NOCASE
);
CREATE TABLE Qualifiche (
  CodQualifica INTEGER PRIMARY KEY AUTOINCREMENT,
  Descrizione TEXT COLLATE NOCASE,
  ImportoOra REAL,
  NoteQualifica TEXT COLLATE NOCASE
);
CREATE TABLE Banche (
  CodBanca INTEGER PRIMARY KEY AUTOINCREMENT,
  Descrizione TEXT COLLATE NOCASE,
  Indirizzo TEXT COLLATE NOCASE,
  Citta TEXT COLLATE NOCASE,
  Provincia TEXT COLLATE NOCASE,
  Cab TEXT COLLATE NOCASE,
  Abi TEXT COLLATE NOCASE
);
CREATE TABLE Crediti (
  CodCredito INTEGER PRIMARY KEY AUTOINCREMENT,
  RcodCliente INTEGER,
  Debito REAL,
  DataCredito DATETIME,
  Pagato REAL,
  RicercaCliente INTEGER
);
CREATE TABLE Impostazioni (
  RcodUtente INTEGER,
  MagazzinoScarico INTEGER,
  SaldoPedaneInStampa BOOLEAN DEFAULT 0,
  PrezziConIva BOOLEAN DEFAULT 0,
  IvaPredefinita REAL,
  LastAccess DATETIME
);
CREATE TABLE ImpostazioniStampa (
  OraBlocco TEXT COLLATE NOCASE
);
CREATE TABLE servers (
  DB TEXT COLLATE NOCASE,
  OST TEXT COLLATE NOCASE,
  USR TEXT COLLATE NOCASE,
  pas TEXT COLLATE NOCASE,
  SitoInternet TEXT COLLATE NOCASE,
  Guid TEXT COLLATE NOCASE,
  cartellaImmagini TEXT COLLATE NOCASE,
  FTPost TEXT COLLATE NOCASE,
  FTPuser TEXT COLLATE NOCASE,
  FTPpass TEXT COLLATE NOCASE,
  UltimoUpload TEXT COLLATE NOCASE
);
CREATE TABLE Sicurezza (
  LoginSuAvvio BOOLEAN DEFAULT 0,
  LoginSuAmministrazione BOOLEAN DEFAULT 0
);
CREATE TABLE SicurezzaRighe (
  RcodUtente INTEGER,
  TipoUtente TEXT COLLATE NOCASE,
  NegaAvviaArticoli BOOLEAN DEFAULT 0,
  NegaAvviaAnagrafiche BOOLEAN DEFAULT 0
);
CREATE TABLE Tabelle (
  Codice INTEGER PRIMARY KEY,
  Descrizione TEXT COLLATE NOCASE
);
CREATE TABLE FormatoImmagini (
  FOrmatoMiniatura INTEGER,
  FormatoMaxi INTEGER,
  DimensioniMiniatura INTEGER,
  DimensioniMaxi INTEGER,
  LarghezzaMenu INTEGER
);
CREATE TABLE Comuni (
  Comune TEXT COLLATE NOCASE,
  CAP TEXT COLLATE NOCASE,
  ProvinciaID INTEGER
);
CREATE TABLE Province (
  ProvinciaID INTEGER PRIMARY KEY,
  Provincia TEXT COLLATE NOCASE
);
CREATE TABLE citta (
  codcitta INTEGER PRIMARY KEY,
  PROV TEXT COLLATE NOCASE
);
CREATE TABLE nazioni (
  Codice INTEGER PRIMARY KEY,
  Descrizione TEXT COLLATE NOCASE
);
-- the record sources of FRM_Stampe's reports RPT_RiepilogoForniture and RPT_credit
CREATE VIEW RiepilogoForniture AS SELECT Anagrafiche.Nominativo, TestataCarico.DataCarico, Articoli.CodArticolo, Articoli.Descrizione, RigheCarico.Quantita FROM TestataCarico LEFT JOIN Anagrafiche ON Anagrafiche.CodAnagrafica = TestataCarico.RcodFornitore INNER JOIN RigheCarico ON TestataCarico.CodDocumento = RigheCarico.RcodCarico INNER JOIN Articoli ON Articoli.CodArticolo = RigheCarico.RCodArticolo;
CREATE VIEW credit AS SELECT Anagrafiche.Nominativo, Crediti.DataCredito, Crediti.Debito, Crediti.Pagato FROM Crediti INNER JOIN Anagrafiche ON Crediti.RcodCliente = Anagrafiche.CodAnagrafica;
INSERT INTO Magazzino (CodMagazzino, Descrizione) VALUES (1, 'Magazzino principale');
INSERT INTO Impostazioni (MagazzinoScarico, SaldoPedaneInStampa, PrezziConIva, IvaPredefinita) VALUES (1, 0, 0, 22);
INSERT INTO Sicurezza (LoginSuAvvio, LoginSuAmministrazione) VALUES (0, 0);
INSERT INTO servers (DB, OST, USR, pas, SitoInternet, Guid, cartellaImmagini, FTPost, FTPuser, FTPpass, UltimoUpload)
  VALUES ('magazzinoweb', '127.0.0.1', 'magazzino', 'magazzino', 'http://127.0.0.1/', '', '0', 'ftp://127.0.0.1', 'magazzino', 'magazzino', '');
INSERT INTO Anagrafica_Azienda (Anno, RagioneSociale, Indirizzo, Cap, Citta, Provincia, PartitaIva, CodiceFiscale, Telefono, Email)
  VALUES ('2026', 'Azienda', 'Via Roma 1', '00100', 'Roma', 'RM', '00000000000', '00000000000', '06 000000', 'info@azienda.it');
INSERT INTO FormatoImmagini (FOrmatoMiniatura, FormatoMaxi, DimensioniMiniatura, DimensioniMaxi, LarghezzaMenu) VALUES (100, 600, 100, 600, 200);
INSERT INTO Tabelle (Codice, Descrizione) VALUES (1, 'Tipologie'), (2, 'Unità di misura');
INSERT INTO Province (ProvinciaID, Provincia) VALUES (1, 'Roma'), (2, 'Milano'), (3, 'Napoli'), (4, 'Torino');
INSERT INTO Comuni (Comune, CAP, ProvinciaID) VALUES ('Roma', '00100', 1), ('Milano', '20100', 2), ('Napoli', '80100', 3), ('Torino', '10100', 4);
INSERT INTO Tipo_Documento (Cod_Documento, Descrizione, SIGLA) VALUES (1, 'Carta d''identità', 'CI'), (2, 'Patente', 'PAT'), (3, 'Passaporto', 'PASS');
INSERT INTO Nazionalita (CodNazionalita, Nazionalita, NA_SIGLA, NA_AREA) VALUES (1, 'Italiana', 'IT', 'EU'), (2, 'Francese', 'FR', 'EU'), (3, 'Tedesca', 'DE', 'EU');
-- Access deleted a document's lines with its header (cascading relationships): FRM_Carico, the direct sale
-- and the new accounting year (Modulo1.SvuotaDatabase) delete only the headers.
CREATE TRIGGER Stampa_Righe AFTER DELETE ON Stampa BEGIN DELETE FROM RigheDocumento WHERE RCoDdocumento = old.CoDdocumento; END;
CREATE TRIGGER TestataCarico_Righe AFTER DELETE ON TestataCarico BEGIN DELETE FROM RigheCarico WHERE RcodCarico = old.CodDocumento; END;
CREATE TRIGGER TestataSCarico_Righe AFTER DELETE ON TestataSCarico BEGIN DELETE FROM RigheSCarico WHERE RcodDocumento = old.CodDocumento; END;
CREATE TRIGGER TestataOrdine_Righe AFTER DELETE ON TestataOrdine BEGIN DELETE FROM RigheOrdine WHERE RcodOrdine = old.CodOrdine; END;
