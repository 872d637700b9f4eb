-- Stands in for the shop website's MySQL database (magazzinoweb on MariaDB, 127.0.0.1:3306).
-- The server runs with lower_case_table_names=1: the code names these tables in mixed case.
-- 1. Tables the program reads and writes itself through MySql.Data (CLS_Faq, CLS_Link, CLS_news,
--    CLS_Sondaggi, CLS_SondaggiRighe, RigheRaggruppamento, FRM_NewsLetter, CLS_ImmaginiArticoli,
--    cls_Articoli, CLS_OrdiniWeb, 004_Aggiornamenti/CLS_Aggiornamento).
-- 2. Copies of the local tables that the stand-in service (stubs/MagazzinoWeb) fills for each
--    company: the local columns, then RcodDitta (the id GETidAnagrafica answers).

CREATE TABLE IF NOT EXISTS aggiornamenti (
  dtb VARCHAR(255), usr VARCHAR(255), pas VARCHAR(255), ost VARCHAR(255), SitoInternet VARCHAR(255));

CREATE TABLE IF NOT EXISTS faq (
  CodFaq INT AUTO_INCREMENT PRIMARY KEY, Domanda TEXT, Risposta TEXT);

CREATE TABLE IF NOT EXISTS link (
  CodLink INT AUTO_INCREMENT PRIMARY KEY, Indirizzo VARCHAR(255), Descrizione VARCHAR(255));

-- news dates are written as the text of the form's date box; CLS_news inserts into news, lists and
-- updates it as testatanews and deletes from it as anews: one table under the three names
CREATE TABLE IF NOT EXISTS news (
  CodNews INT AUTO_INCREMENT PRIMARY KEY, CodTipoGiorno INT, lingua INT, Data VARCHAR(20), Titolo VARCHAR(255), testo TEXT);
CREATE OR REPLACE VIEW testatanews AS SELECT * FROM news;
CREATE OR REPLACE VIEW anews AS SELECT * FROM news;

CREATE TABLE IF NOT EXISTS sondaggi (
  CodSondaggio INT AUTO_INCREMENT PRIMARY KEY, descrizione VARCHAR(255), DataInserimento DATE, Numvoti INT);

CREATE TABLE IF NOT EXISTS sondaggirighe (
  CodRigaSondaggio INT AUTO_INCREMENT PRIMARY KEY, DescOpzione VARCHAR(255), Voti INT, RcodSondaggio INT);

CREATE TABLE IF NOT EXISTS tabcateg (codcat VARCHAR(50) PRIMARY KEY, desccateg VARCHAR(255));

CREATE TABLE IF NOT EXISTS tabraggr (codragrup VARCHAR(50) PRIMARY KEY, DescRaggr VARCHAR(255));

CREATE TABLE IF NOT EXISTS trad_raggr (CodRagrup VARCHAR(50), lingua INT);

CREATE TABLE IF NOT EXISTS righeraggruppamento (
  ID INT AUTO_INCREMENT PRIMARY KEY, CodCat VARCHAR(50), CodRagrup VARCHAR(50));

CREATE TABLE IF NOT EXISTS newsletter (CodNewsletter INT AUTO_INCREMENT PRIMARY KEY, Mail VARCHAR(255));

CREATE TABLE IF NOT EXISTS clienti (
  Cod_Cliente INT AUTO_INCREMENT PRIMARY KEY, IscrittoWeb BOOLEAN, nominativo VARCHAR(255), Cognome VARCHAR(255),
  Indirizzo VARCHAR(255), Cap VARCHAR(10), Provincia VARCHAR(255), Email VARCHAR(255), Username VARCHAR(255),
  Password VARCHAR(255), RcodDitta INT);

CREATE TABLE IF NOT EXISTS testacarrello (
  CodtestaCarrello INT AUTO_INCREMENT PRIMARY KEY, RcodCliente INT, Data DATETIME, tipoCarrello INT,
  TotaleGenerale DOUBLE, TotSpesa DOUBLE, SpeseSpedizione DOUBLE, TipoSpedizione VARCHAR(255),
  luogoDestinazione VARCHAR(255), Richieste TEXT, Scaricato BOOLEAN, RcodDitta INT);

CREATE TABLE IF NOT EXISTS carrello (
  CodCarrello INT AUTO_INCREMENT PRIMARY KEY, RcodTestaCarrello INT, RCOdArticolo INT, Descrizione VARCHAR(255),
  Quantita DOUBLE, prezzo DOUBLE, Totale DOUBLE, RcodTipologia INT, DescTipologia VARCHAR(255));

-- companies known to the site (GETidAnagrafica); IdAnagrafica is the RcodDitta of every other row
CREATE TABLE IF NOT EXISTS anagrafica_azienda (
  IdAnagrafica INT AUTO_INCREMENT PRIMARY KEY, Ragione_Sociale VARCHAR(255), Indirizzo VARCHAR(255),
  Codice_Fiscale VARCHAR(50), Partita_Iva VARCHAR(50), Telefono VARCHAR(50), Email VARCHAR(255));

-- the table a company's running upload fills and how many rows it holds (GetStatoUpload)
CREATE TABLE IF NOT EXISTS statoupload (RcodDitta INT PRIMARY KEY, Tabella VARCHAR(64), NumRecord INT);

-- image files sent by SalvaImg (RcodArticolo set) and SalvaImgCateg (RcodArticolo NULL)
CREATE TABLE IF NOT EXISTS immagini (
  RcodDitta INT, RcodArticolo INT, NomeFile VARCHAR(255), Immagine LONGBLOB);

CREATE TABLE IF NOT EXISTS anagrafiche (
  CodAnagrafica INT, Nominativo VARCHAR(255), Cognome VARCHAR(255), Descrizione VARCHAR(255),
  Descrizione2 VARCHAR(255), RigaNominativo VARCHAR(255), RCod_Documento INT, Codice_Documento VARCHAR(255),
  Indirizzo VARCHAR(255), CAP VARCHAR(10), Provincia VARCHAR(255), Citta VARCHAR(255), Email VARCHAR(255),
  Cellulare VARCHAR(50), Telefono VARCHAR(50), Sconto DOUBLE, NoteAnagrafica TEXT, RCodNazionalita INT,
  CittaNascita VARCHAR(255), DataNascita DATETIME, Sesso BOOLEAN, CapNascita VARCHAR(10), Fido VARCHAR(255),
  ProvinciaNascita VARCHAR(255), CodFiscale VARCHAR(50), PersonaFisica BOOLEAN, EsenteIva BOOLEAN,
  IvaPredefinita DOUBLE, Listino INT, Cliente BOOLEAN, Fornitore BOOLEAN, Trasportatore BOOLEAN,
  Personale BOOLEAN, Mediatore BOOLEAN, Vettore BOOLEAN, Agente BOOLEAN, Username VARCHAR(255),
  Password VARCHAR(255), Partiva VARCHAR(50), RcodDitta INT);

-- also read by RigheRaggruppamento (catart, codragrup, web) and cleaned by CLS_ImmaginiArticoli
CREATE TABLE IF NOT EXISTS articoli (
  CodArticolo INT, Descrizione VARCHAR(255), CodiceBarre VARCHAR(255), CodiceArticolo VARCHAR(255),
  RcodPosizMagazzino INT, RcodMagazzino INT, RcodCatMerceologica INT, RcodSottoCatMerceologica INT,
  RcodFornitore INT, UnitaMisura VARCHAR(255), Peso DOUBLE, Capienza VARCHAR(255), DataInserimento DATETIME,
  DataUltimaModifica DATETIME, DataScadenza DATETIME, PrezzoAcquisto DOUBLE, RicaricoBase INT,
  PrezzoVendita DOUBLE, Iva DOUBLE, NoteArticolo TEXT, Giacenza INT, ScortaMinima INT, Novita BOOLEAN,
  Web BOOLEAN, Listino1 DOUBLE, Listino2 DOUBLE, Listino3 DOUBLE, Listino4 DOUBLE, Listino5 DOUBLE,
  Listino6 DOUBLE, Sconto1 DOUBLE, codarta VARCHAR(50), descarta VARCHAR(255), catart VARCHAR(50),
  codragrup VARCHAR(50), RcodDitta INT);

CREATE TABLE IF NOT EXISTS tipologie (CodTipologia INT, DescTipologia VARCHAR(255), RcodDitta INT);

CREATE TABLE IF NOT EXISTS tipologierighe (Rcodarticolo INT, RcodTipologia INT, RcodDitta INT);

CREATE TABLE IF NOT EXISTS impostazioni (
  RcodUtente INT, MagazzinoScarico INT, SaldoPedaneInStampa BOOLEAN, PrezziConIva BOOLEAN,
  IvaPredefinita DOUBLE, LastAccess DATETIME, RcodDitta INT);

CREATE TABLE IF NOT EXISTS modalitapagamento (
  CodPagamento INT, ModalitaPagamento VARCHAR(255), GiorniRitardo INT, RcodDitta INT);

CREATE TABLE IF NOT EXISTS sottocategoria_merc (
  Codice_Sottocategoria INT, Descrizione_Sottocategoria VARCHAR(255), NoteSottoCategoria VARCHAR(255), RcodDitta INT);

CREATE TABLE IF NOT EXISTS categoria_merceologica (
  Codice_Categoria INT, Descrizione_Categoria VARCHAR(255), NoteCategoria VARCHAR(255), ImgCategoria VARCHAR(255),
  IcoCategoria VARCHAR(255), DescCateg VARCHAR(255), RcodDitta INT);

CREATE TABLE IF NOT EXISTS righecategoria (ID INT, RcodCategoria INT, RcodSottoCategoria INT, RcodDitta INT);

CREATE TABLE IF NOT EXISTS supercategorie (
  CodSupercategoria INT, Supercategoria VARCHAR(255), img VARCHAR(255), Codice_Categoriaeg VARCHAR(255), RcodDitta INT);

CREATE TABLE IF NOT EXISTS righesupercategoria (RCodSupercategoria INT, RcodCategoria INT, RcodDitta INT);

CREATE TABLE IF NOT EXISTS nazioni (Codice INT, Descrizione VARCHAR(255), RcodDitta INT);

CREATE TABLE IF NOT EXISTS province (ProvinciaID INT, Provincia VARCHAR(255), RcodDitta INT);

CREATE TABLE IF NOT EXISTS citta (codcitta INT, PROV VARCHAR(255), RcodDitta INT);

CREATE TABLE IF NOT EXISTS giacenze (
  CodGiacenza INT, RcodArticolo INT, RcodMagazzino INT, Giacenza DOUBLE, RcodTipologia INT, RcodDitta INT);

CREATE TABLE IF NOT EXISTS prodotticorrelati (Rcodarticolo INT, RcodArticoloCorrelato INT, RcodDitta INT);

CREATE TABLE IF NOT EXISTS immaginiarticoli (
  CodImmagineArticolo INT, RcodArticolo INT, ImmagineMini VARCHAR(255), immagineMaxi VARCHAR(255),
  DataInserimento DATETIME, ImmagineLista BOOLEAN, RcodDitta INT);

CREATE TABLE IF NOT EXISTS sconti_e_promozioni (
  RcodArticolo INT, PrezzoFisso DOUBLE, dal DATETIME, al DATETIME, sconto1 DOUBLE, sconto2 DOUBLE, RcodDitta INT);
