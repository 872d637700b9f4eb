Partial Public Class DS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TestaDocDataTable
        Inherits Global.System.Data.TypedTableBase(Of TestaDocRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodAnagrafica = MyBase.Columns("CodAnagrafica")
            Me.columnCognome = MyBase.Columns("Cognome")
            Me.columnNominativo = MyBase.Columns("Nominativo")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnDescrizione2 = MyBase.Columns("Descrizione2")
            Me.columnRigaNominativo = MyBase.Columns("RigaNominativo")
            Me.columnRCod_Documento = MyBase.Columns("RCod_Documento")
            Me.columnCodice_Documento = MyBase.Columns("Codice_Documento")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCAP = MyBase.Columns("CAP")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnCitta = MyBase.Columns("Citta")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnCellulare = MyBase.Columns("Cellulare")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnSconto = MyBase.Columns("Sconto")
            Me.columnNoteAnagrafica = MyBase.Columns("NoteAnagrafica")
            Me.columnRCodNazionalita = MyBase.Columns("RCodNazionalita")
            Me.columnCittaNascita = MyBase.Columns("CittaNascita")
            Me.columnDataNascita = MyBase.Columns("DataNascita")
            Me.columnSesso = MyBase.Columns("Sesso")
            Me.columnCapNascita = MyBase.Columns("CapNascita")
            Me.columnFido = MyBase.Columns("Fido")
            Me.columnProvinciaNascita = MyBase.Columns("ProvinciaNascita")
            Me.columnCodFiscale = MyBase.Columns("CodFiscale")
            Me.columnPersonaFisica = MyBase.Columns("PersonaFisica")
            Me.columnEsenteIVa = MyBase.Columns("EsenteIVa")
            Me.columnIvaPredefinita = MyBase.Columns("IvaPredefinita")
            Me.columnListino = MyBase.Columns("Listino")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnFornitore = MyBase.Columns("Fornitore")
            Me.columnTrasportatore = MyBase.Columns("Trasportatore")
            Me.columnPersonale = MyBase.Columns("Personale")
            Me.columnMediatore = MyBase.Columns("Mediatore")
            Me.columnAgente = MyBase.Columns("Agente")
            Me.columnAnagrafiche_vettore = MyBase.Columns("Anagrafiche_vettore")
            Me.columnUsername = MyBase.Columns("Username")
            Me.columnPassword = MyBase.Columns("Password")
            Me.columnPartiva = MyBase.Columns("Partiva")
            Me.columnCoDdocumento = MyBase.Columns("CoDdocumento")
            Me.columnRcodCliente = MyBase.Columns("RcodCliente")
            Me.columndata = MyBase.Columns("data")
            Me.columnRiferimento = MyBase.Columns("Riferimento")
            Me.columnTipoStampa = MyBase.Columns("TipoStampa")
            Me.columnNote = MyBase.Columns("Note")
            Me.columnusoInterno = MyBase.Columns("usoInterno")
            Me.columnTOTImponibile = MyBase.Columns("TOTImponibile")
            Me.columniVA1 = MyBase.Columns("iVA1")
            Me.columnIva2 = MyBase.Columns("Iva2")
            Me.columniva3 = MyBase.Columns("iva3")
            Me.columniva4 = MyBase.Columns("iva4")
            Me.columnTotIva1 = MyBase.Columns("TotIva1")
            Me.columnTotIVa2 = MyBase.Columns("TotIVa2")
            Me.columnTotiva3 = MyBase.Columns("Totiva3")
            Me.columnTotIVa4 = MyBase.Columns("TotIVa4")
            Me.columnTotaleFattura = MyBase.Columns("TotaleFattura")
            Me.columnTOTImporto = MyBase.Columns("TOTImporto")
            Me.columnCodRicerca = MyBase.Columns("CodRicerca")
            Me.columnStampa_progressivo = MyBase.Columns("Stampa_progressivo")
            Me.columnRcodDDT = MyBase.Columns("RcodDDT")
            Me.columnTotIva = MyBase.Columns("TotIva")
            Me.columnPagato = MyBase.Columns("Pagato")
            Me.columnRcodVettore = MyBase.Columns("RcodVettore")
            Me.columnColli = MyBase.Columns("Colli")
            Me.columnSpeseSpedizione = MyBase.Columns("SpeseSpedizione")
            Me.columnAspettoEsterioreBeni = MyBase.Columns("AspettoEsterioreBeni")
            Me.columnTrasportoAmezzo = MyBase.Columns("TrasportoAmezzo")
            Me.columnSospesa = MyBase.Columns("Sospesa")
            Me.columnRcodPagamento = MyBase.Columns("RcodPagamento")
            Me.columnLuogoDestinazione = MyBase.Columns("LuogoDestinazione")
            Me.columnSaldo = MyBase.Columns("Saldo")
            Me.columnCausaleTrasporto = MyBase.Columns("CausaleTrasporto")
            Me.columnPercSconto = MyBase.Columns("PercSconto")
            Me.columnToTSconto = MyBase.Columns("ToTSconto")
            Me.columnPercScorporoIva1 = MyBase.Columns("PercScorporoIva1")
            Me.columnPercScorporoIva2 = MyBase.Columns("PercScorporoIva2")
            Me.columnPercScorporoIva3 = MyBase.Columns("PercScorporoIva3")
            Me.columnScorporoIva1 = MyBase.Columns("ScorporoIva1")
            Me.columnScorporoIva2 = MyBase.Columns("ScorporoIva2")
            Me.columnScorporoIva3 = MyBase.Columns("ScorporoIva3")
            Me.columnprogressivo = MyBase.Columns("progressivo")
            Me.columnvettore = MyBase.Columns("vettore")
            Me.columnCodVettore = MyBase.Columns("CodVettore")
            Me.columnModalitaPagamento = MyBase.Columns("ModalitaPagamento")
            Me.columnCodPagamento = MyBase.Columns("CodPagamento")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodAnagrafica = New Global.System.Data.DataColumn("CodAnagrafica", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodAnagrafica)
            Me.columnCognome = New Global.System.Data.DataColumn("Cognome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCognome)
            Me.columnNominativo = New Global.System.Data.DataColumn("Nominativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNominativo)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnDescrizione2 = New Global.System.Data.DataColumn("Descrizione2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione2)
            Me.columnRigaNominativo = New Global.System.Data.DataColumn("RigaNominativo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRigaNominativo)
            Me.columnRCod_Documento = New Global.System.Data.DataColumn("RCod_Documento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCod_Documento)
            Me.columnCodice_Documento = New Global.System.Data.DataColumn("Codice_Documento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_Documento)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCAP = New Global.System.Data.DataColumn("CAP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAP)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnCitta = New Global.System.Data.DataColumn("Citta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitta)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnCellulare = New Global.System.Data.DataColumn("Cellulare", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellulare)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnSconto = New Global.System.Data.DataColumn("Sconto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSconto)
            Me.columnNoteAnagrafica = New Global.System.Data.DataColumn("NoteAnagrafica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteAnagrafica)
            Me.columnRCodNazionalita = New Global.System.Data.DataColumn("RCodNazionalita", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCodNazionalita)
            Me.columnCittaNascita = New Global.System.Data.DataColumn("CittaNascita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCittaNascita)
            Me.columnDataNascita = New Global.System.Data.DataColumn("DataNascita", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataNascita)
            Me.columnSesso = New Global.System.Data.DataColumn("Sesso", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSesso)
            Me.columnCapNascita = New Global.System.Data.DataColumn("CapNascita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapNascita)
            Me.columnFido = New Global.System.Data.DataColumn("Fido", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFido)
            Me.columnProvinciaNascita = New Global.System.Data.DataColumn("ProvinciaNascita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvinciaNascita)
            Me.columnCodFiscale = New Global.System.Data.DataColumn("CodFiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodFiscale)
            Me.columnPersonaFisica = New Global.System.Data.DataColumn("PersonaFisica", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonaFisica)
            Me.columnEsenteIVa = New Global.System.Data.DataColumn("EsenteIVa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEsenteIVa)
            Me.columnIvaPredefinita = New Global.System.Data.DataColumn("IvaPredefinita", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIvaPredefinita)
            Me.columnListino = New Global.System.Data.DataColumn("Listino", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListino)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnFornitore = New Global.System.Data.DataColumn("Fornitore", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFornitore)
            Me.columnTrasportatore = New Global.System.Data.DataColumn("Trasportatore", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrasportatore)
            Me.columnPersonale = New Global.System.Data.DataColumn("Personale", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonale)
            Me.columnMediatore = New Global.System.Data.DataColumn("Mediatore", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMediatore)
            Me.columnAgente = New Global.System.Data.DataColumn("Agente", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAgente)
            Me.columnAnagrafiche_vettore = New Global.System.Data.DataColumn("Anagrafiche_vettore", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnagrafiche_vettore)
            Me.columnUsername = New Global.System.Data.DataColumn("Username", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUsername)
            Me.columnPassword = New Global.System.Data.DataColumn("Password", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassword)
            Me.columnPartiva = New Global.System.Data.DataColumn("Partiva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartiva)
            Me.columnCoDdocumento = New Global.System.Data.DataColumn("CoDdocumento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCoDdocumento)
            Me.columnRcodCliente = New Global.System.Data.DataColumn("RcodCliente", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcodCliente)
            Me.columndata = New Global.System.Data.DataColumn("data", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndata)
            Me.columnRiferimento = New Global.System.Data.DataColumn("Riferimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRiferimento)
            Me.columnTipoStampa = New Global.System.Data.DataColumn("TipoStampa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoStampa)
            Me.columnNote = New Global.System.Data.DataColumn("Note", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNote)
            Me.columnusoInterno = New Global.System.Data.DataColumn("usoInterno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnusoInterno)
            Me.columnTOTImponibile = New Global.System.Data.DataColumn("TOTImponibile", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTImponibile)
            Me.columniVA1 = New Global.System.Data.DataColumn("iVA1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniVA1)
            Me.columnIva2 = New Global.System.Data.DataColumn("Iva2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIva2)
            Me.columniva3 = New Global.System.Data.DataColumn("iva3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniva3)
            Me.columniva4 = New Global.System.Data.DataColumn("iva4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniva4)
            Me.columnTotIva1 = New Global.System.Data.DataColumn("TotIva1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotIva1)
            Me.columnTotIVa2 = New Global.System.Data.DataColumn("TotIVa2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotIVa2)
            Me.columnTotiva3 = New Global.System.Data.DataColumn("Totiva3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotiva3)
            Me.columnTotIVa4 = New Global.System.Data.DataColumn("TotIVa4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotIVa4)
            Me.columnTotaleFattura = New Global.System.Data.DataColumn("TotaleFattura", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotaleFattura)
            Me.columnTOTImporto = New Global.System.Data.DataColumn("TOTImporto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTImporto)
            Me.columnCodRicerca = New Global.System.Data.DataColumn("CodRicerca", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodRicerca)
            Me.columnStampa_progressivo = New Global.System.Data.DataColumn("Stampa_progressivo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStampa_progressivo)
            Me.columnRcodDDT = New Global.System.Data.DataColumn("RcodDDT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcodDDT)
            Me.columnTotIva = New Global.System.Data.DataColumn("TotIva", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotIva)
            Me.columnPagato = New Global.System.Data.DataColumn("Pagato", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPagato)
            Me.columnRcodVettore = New Global.System.Data.DataColumn("RcodVettore", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcodVettore)
            Me.columnColli = New Global.System.Data.DataColumn("Colli", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColli)
            Me.columnSpeseSpedizione = New Global.System.Data.DataColumn("SpeseSpedizione", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpeseSpedizione)
            Me.columnAspettoEsterioreBeni = New Global.System.Data.DataColumn("AspettoEsterioreBeni", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAspettoEsterioreBeni)
            Me.columnTrasportoAmezzo = New Global.System.Data.DataColumn("TrasportoAmezzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrasportoAmezzo)
            Me.columnSospesa = New Global.System.Data.DataColumn("Sospesa", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSospesa)
            Me.columnRcodPagamento = New Global.System.Data.DataColumn("RcodPagamento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRcodPagamento)
            Me.columnLuogoDestinazione = New Global.System.Data.DataColumn("LuogoDestinazione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLuogoDestinazione)
            Me.columnSaldo = New Global.System.Data.DataColumn("Saldo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo)
            Me.columnCausaleTrasporto = New Global.System.Data.DataColumn("CausaleTrasporto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausaleTrasporto)
            Me.columnPercSconto = New Global.System.Data.DataColumn("PercSconto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercSconto)
            Me.columnToTSconto = New Global.System.Data.DataColumn("ToTSconto", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnToTSconto)
            Me.columnPercScorporoIva1 = New Global.System.Data.DataColumn("PercScorporoIva1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercScorporoIva1)
            Me.columnPercScorporoIva2 = New Global.System.Data.DataColumn("PercScorporoIva2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercScorporoIva2)
            Me.columnPercScorporoIva3 = New Global.System.Data.DataColumn("PercScorporoIva3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercScorporoIva3)
            Me.columnScorporoIva1 = New Global.System.Data.DataColumn("ScorporoIva1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScorporoIva1)
            Me.columnScorporoIva2 = New Global.System.Data.DataColumn("ScorporoIva2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScorporoIva2)
            Me.columnScorporoIva3 = New Global.System.Data.DataColumn("ScorporoIva3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScorporoIva3)
            Me.columnprogressivo = New Global.System.Data.DataColumn("progressivo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprogressivo)
            Me.columnvettore = New Global.System.Data.DataColumn("vettore", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvettore)
            Me.columnCodVettore = New Global.System.Data.DataColumn("CodVettore", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodVettore)
            Me.columnModalitaPagamento = New Global.System.Data.DataColumn("ModalitaPagamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModalitaPagamento)
            Me.columnCodPagamento = New Global.System.Data.DataColumn("CodPagamento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodPagamento)
            Me.columnCodAnagrafica.AutoIncrement = true
            Me.columnCodAnagrafica.AutoIncrementSeed = -1
            Me.columnCodAnagrafica.AutoIncrementStep = -1
            Me.columnCognome.MaxLength = 50
            Me.columnNominativo.MaxLength = 50
            Me.columnDescrizione.MaxLength = 50
            Me.columnDescrizione2.MaxLength = 50
            Me.columnRigaNominativo.MaxLength = 50
            Me.columnCodice_Documento.MaxLength = 50
            Me.columnIndirizzo.MaxLength = 50
            Me.columnCAP.MaxLength = 5
            Me.columnProvincia.MaxLength = 50
            Me.columnCitta.MaxLength = 50
            Me.columnEmail.MaxLength = 20
            Me.columnCellulare.MaxLength = 20
            Me.columnTelefono.MaxLength = 20
            Me.columnNoteAnagrafica.MaxLength = 536870910
            Me.columnCittaNascita.MaxLength = 50
            Me.columnCapNascita.MaxLength = 5
            Me.columnFido.MaxLength = 50
            Me.columnProvinciaNascita.MaxLength = 50
            Me.columnCodFiscale.MaxLength = 20
            Me.columnAnagrafiche_vettore.Caption = "Anagrafiche.vettore"
            Me.columnUsername.MaxLength = 50
            Me.columnPassword.MaxLength = 50
            Me.columnPartiva.MaxLength = 50
            Me.columnCoDdocumento.AutoIncrement = true
            Me.columnCoDdocumento.AutoIncrementSeed = -1
            Me.columnCoDdocumento.AutoIncrementStep = -1
            Me.columnRiferimento.MaxLength = 50
            Me.columnTipoStampa.MaxLength = 50
            Me.columnNote.MaxLength = 536870910
            Me.columnusoInterno.MaxLength = 50
            Me.columniVA1.MaxLength = 50
            Me.columnIva2.MaxLength = 50
            Me.columniva3.MaxLength = 50
            Me.columniva4.MaxLength = 50
            Me.columnStampa_progressivo.Caption = "Stampa.progressivo"
            Me.columnAspettoEsterioreBeni.MaxLength = 50
            Me.columnTrasportoAmezzo.MaxLength = 50
            Me.columnLuogoDestinazione.MaxLength = 50
            Me.columnCausaleTrasporto.MaxLength = 50
            Me.columnPercScorporoIva1.MaxLength = 50
            Me.columnPercScorporoIva2.MaxLength = 50
            Me.columnPercScorporoIva3.MaxLength = 50
            Me.columnScorporoIva1.MaxLength = 50
            Me.columnScorporoIva2.MaxLength = 50
            Me.columnScorporoIva3.MaxLength = 50
            Me.columnvettore.MaxLength = 50
            Me.columnCodVettore.AutoIncrement = true
            Me.columnCodVettore.AutoIncrementSeed = -1
            Me.columnCodVettore.AutoIncrementStep = -1
            Me.columnModalitaPagamento.MaxLength = 20
            Me.columnCodPagamento.AutoIncrement = true
            Me.columnCodPagamento.AutoIncrementSeed = -1
            Me.columnCodPagamento.AutoIncrementStep = -1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTestaDocRow() As TestaDocRow
            Return CType(Me.NewRow,TestaDocRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TestaDocRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TestaDocRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TestaDocRowChanged(Me, New TestaDocRowChangeEvent(CType(e.Row,TestaDocRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TestaDocRowChanging(Me, New TestaDocRowChangeEvent(CType(e.Row,TestaDocRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TestaDocRowDeleted(Me, New TestaDocRowChangeEvent(CType(e.Row,TestaDocRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TestaDocRowDeleting(Me, New TestaDocRowChangeEvent(CType(e.Row,TestaDocRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTestaDocRow(ByVal row As TestaDocRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS = New DS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TestaDocDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
End Class
