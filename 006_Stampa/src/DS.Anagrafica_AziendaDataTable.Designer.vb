Option Strict Off
Option Explicit On

Partial Public Class DS
    Inherits Global.System.Data.DataSet

    Public Delegate Sub TestaDocRowChangeEventHandler(ByVal sender As Object, ByVal e As TestaDocRowChangeEvent)

    Public Delegate Sub RigheDocumentoRowChangeEventHandler(ByVal sender As Object, ByVal e As RigheDocumentoRowChangeEvent)

    Partial Public Class TestaDocDataTable
        Public ReadOnly Property DataNascitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataNascita
            End Get
        End Property
        Public ReadOnly Property SessoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSesso
            End Get
        End Property
        Public ReadOnly Property CapNascitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapNascita
            End Get
        End Property
        Public ReadOnly Property FidoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFido
            End Get
        End Property
        Public ReadOnly Property ProvinciaNascitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvinciaNascita
            End Get
        End Property
        Public ReadOnly Property CodFiscaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodFiscale
            End Get
        End Property
        Public ReadOnly Property PersonaFisicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonaFisica
            End Get
        End Property
        Public ReadOnly Property EsenteIVaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEsenteIVa
            End Get
        End Property
        Public ReadOnly Property IvaPredefinitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIvaPredefinita
            End Get
        End Property
        Public ReadOnly Property ListinoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnListino
            End Get
        End Property
        Public ReadOnly Property ClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCliente
            End Get
        End Property
        Public ReadOnly Property FornitoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFornitore
            End Get
        End Property
        Public ReadOnly Property TrasportatoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrasportatore
            End Get
        End Property
        Public ReadOnly Property PersonaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonale
            End Get
        End Property
        Public ReadOnly Property MediatoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMediatore
            End Get
        End Property
        Public ReadOnly Property AgenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAgente
            End Get
        End Property
        Public ReadOnly Property Anagrafiche_vettoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnagrafiche_vettore
            End Get
        End Property
        Public ReadOnly Property UsernameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUsername
            End Get
        End Property
        Public ReadOnly Property PasswordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPassword
            End Get
        End Property
        Public ReadOnly Property PartivaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartiva
            End Get
        End Property
        Public ReadOnly Property CoDdocumentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCoDdocumento
            End Get
        End Property
        Public ReadOnly Property RcodClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcodCliente
            End Get
        End Property
        Public ReadOnly Property dataColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndata
            End Get
        End Property
        Public ReadOnly Property RiferimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRiferimento
            End Get
        End Property
        Public ReadOnly Property TipoStampaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoStampa
            End Get
        End Property
        Public ReadOnly Property NoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNote
            End Get
        End Property
        Public ReadOnly Property usoInternoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnusoInterno
            End Get
        End Property
        Public ReadOnly Property TOTImponibileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTImponibile
            End Get
        End Property
        Public ReadOnly Property iVA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columniVA1
            End Get
        End Property
        Public ReadOnly Property Iva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIva2
            End Get
        End Property
        Public ReadOnly Property iva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columniva3
            End Get
        End Property
        Public ReadOnly Property iva4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columniva4
            End Get
        End Property
        Public ReadOnly Property TotIva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotIva1
            End Get
        End Property
        Public ReadOnly Property TotIVa2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotIVa2
            End Get
        End Property
        Public ReadOnly Property Totiva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotiva3
            End Get
        End Property
        Public ReadOnly Property TotIVa4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotIVa4
            End Get
        End Property
        Public ReadOnly Property TotaleFatturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotaleFattura
            End Get
        End Property
        Public ReadOnly Property TOTImportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTImporto
            End Get
        End Property
        Public ReadOnly Property CodRicercaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodRicerca
            End Get
        End Property
        Public ReadOnly Property Stampa_progressivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStampa_progressivo
            End Get
        End Property
        Public ReadOnly Property RcodDDTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcodDDT
            End Get
        End Property
        Public ReadOnly Property TotIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotIva
            End Get
        End Property
        Public ReadOnly Property PagatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPagato
            End Get
        End Property
        Public ReadOnly Property RcodVettoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcodVettore
            End Get
        End Property
        Public ReadOnly Property ColliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColli
            End Get
        End Property
        Public ReadOnly Property SpeseSpedizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpeseSpedizione
            End Get
        End Property
        Public ReadOnly Property AspettoEsterioreBeniColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAspettoEsterioreBeni
            End Get
        End Property
        Public ReadOnly Property TrasportoAmezzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrasportoAmezzo
            End Get
        End Property
        Public ReadOnly Property SospesaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSospesa
            End Get
        End Property
        Public ReadOnly Property RcodPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRcodPagamento
            End Get
        End Property
        Public ReadOnly Property LuogoDestinazioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLuogoDestinazione
            End Get
        End Property
        Public ReadOnly Property SaldoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaldo
            End Get
        End Property
        Public ReadOnly Property CausaleTrasportoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCausaleTrasporto
            End Get
        End Property
        Public ReadOnly Property PercScontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercSconto
            End Get
        End Property
        Public ReadOnly Property ToTScontoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnToTSconto
            End Get
        End Property
        Public ReadOnly Property PercScorporoIva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercScorporoIva1
            End Get
        End Property
        Public ReadOnly Property PercScorporoIva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercScorporoIva2
            End Get
        End Property
        Public ReadOnly Property PercScorporoIva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercScorporoIva3
            End Get
        End Property
        Public ReadOnly Property ScorporoIva1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnScorporoIva1
            End Get
        End Property
        Public ReadOnly Property ScorporoIva2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnScorporoIva2
            End Get
        End Property
        Public ReadOnly Property ScorporoIva3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnScorporoIva3
            End Get
        End Property
        Public ReadOnly Property progressivoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnprogressivo
            End Get
        End Property
        Public ReadOnly Property vettoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvettore
            End Get
        End Property
        Public ReadOnly Property CodVettoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodVettore
            End Get
        End Property
        Public ReadOnly Property ModalitaPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModalitaPagamento
            End Get
        End Property
        Public ReadOnly Property CodPagamentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodPagamento
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As TestaDocRow
            Get
                Return CType(Me.Rows(index),TestaDocRow)
            End Get
        End Property
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TestaDocDataTable = CType(MyBase.Clone,TestaDocDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TestaDocDataTable()
        End Function
    End Class

    <Global.System.Serializable()>  _
    Partial Public Class Anagrafica_AziendaDataTable
        Inherits Global.System.Data.TypedTableBase(Of Anagrafica_AziendaRow)

        Private columnAnno As Global.System.Data.DataColumn
        Private columnRagioneSociale As Global.System.Data.DataColumn
        Private columnDescrizione As Global.System.Data.DataColumn
        Private columnDescrizione2 As Global.System.Data.DataColumn
        Private columnCodice_Fiscale As Global.System.Data.DataColumn
        Private columnPartitaIva As Global.System.Data.DataColumn
        Private columnIndirizzo As Global.System.Data.DataColumn
        Private columnCitta As Global.System.Data.DataColumn
        Private columnCap As Global.System.Data.DataColumn
        Private columnProvincia As Global.System.Data.DataColumn
        Private columnTelefono2 As Global.System.Data.DataColumn
        Private columnTelefono As Global.System.Data.DataColumn
        Private columnFax As Global.System.Data.DataColumn
        Private columnEmail As Global.System.Data.DataColumn
        Private columnIndirizzoInternet As Global.System.Data.DataColumn
        Private columnImmagine_Logo As Global.System.Data.DataColumn
        Private columnCodiceFiscale As Global.System.Data.DataColumn
        Private columnNoteAzienda As Global.System.Data.DataColumn
        Private columnCapitale_Sociale As Global.System.Data.DataColumn
        Private columnIscrizione_CCIAA As Global.System.Data.DataColumn
        Private columnNr_Iscrizione_CCIAA As Global.System.Data.DataColumn
        Private columnData_Iscrizione_CCIAA As Global.System.Data.DataColumn
        Private columnUfficio_Iva As Global.System.Data.DataColumn
        Private columnInizio_Attivita As Global.System.Data.DataColumn
        Private columnCodice_Attivita As Global.System.Data.DataColumn
        Private columnDescrizione_Attivita As Global.System.Data.DataColumn
        Private columnLegale_Rapp As Global.System.Data.DataColumn
        Private columnResidenza_Rapp As Global.System.Data.DataColumn
        Private columnIndirizzo_Rapp As Global.System.Data.DataColumn
        Private columnCap_Rapp As Global.System.Data.DataColumn
        Private columnProv_Rapp As Global.System.Data.DataColumn
        Private columnLuogo_Nasc_Rapp As Global.System.Data.DataColumn
        Private columnPr_Luo_Nasc_Rapp As Global.System.Data.DataColumn
        Private columnData_Nasc_Rapp As Global.System.Data.DataColumn
        Private columnSesso_Rapp As Global.System.Data.DataColumn
        Private columnCod_Fisc_Rapp As Global.System.Data.DataColumn
        Private columnTelefono_Rapp As Global.System.Data.DataColumn
        Private columnNumero_Copie_Documenti As Global.System.Data.DataColumn
        Private columnNumero_Registrazione_Prima_Nota_Generale As Global.System.Data.DataColumn
        Private columnCausale_Incasso_Automatica As Global.System.Data.DataColumn
        Private columnCausale_Pagamento_Automatica As Global.System.Data.DataColumn
        Private columnVersamento_Iva As Global.System.Data.DataColumn
        Private columnCredito_Iva_Inizio_Anno As Global.System.Data.DataColumn
        Private columnCredito_Iva_Periodo_Precedente As Global.System.Data.DataColumn
        Private columnProgressivo_Libro_Giornale As Global.System.Data.DataColumn
        Private columnData_Libro_Giornale As Global.System.Data.DataColumn
        Private columnValuta_di_Conto As Global.System.Data.DataColumn
        Private columnSimbolo_Valuta_Conto As Global.System.Data.DataColumn
        Private columnCambio_Lira_Euro As Global.System.Data.DataColumn
        Private columnDecimali_Quantita As Global.System.Data.DataColumn
        Public Sub New()
            MyBase.New
            Me.TableName = "Anagrafica_Azienda"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        Public ReadOnly Property AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnno
            End Get
        End Property
        Public ReadOnly Property RagioneSocialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRagioneSociale
            End Get
        End Property
        Public ReadOnly Property DescrizioneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione
            End Get
        End Property
        Public ReadOnly Property Descrizione2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione2
            End Get
        End Property
        Public ReadOnly Property Codice_FiscaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_Fiscale
            End Get
        End Property
        Public ReadOnly Property PartitaIvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartitaIva
            End Get
        End Property
        Public ReadOnly Property IndirizzoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo
            End Get
        End Property
        Public ReadOnly Property CittaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCitta
            End Get
        End Property
        Public ReadOnly Property CapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCap
            End Get
        End Property
        Public ReadOnly Property ProvinciaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProvincia
            End Get
        End Property
        Public ReadOnly Property Telefono2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono2
            End Get
        End Property
        Public ReadOnly Property TelefonoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono
            End Get
        End Property
        Public ReadOnly Property FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax
            End Get
        End Property
        Public ReadOnly Property EmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmail
            End Get
        End Property
        Public ReadOnly Property IndirizzoInternetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzoInternet
            End Get
        End Property
        Public ReadOnly Property Immagine_LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImmagine_Logo
            End Get
        End Property
        Public ReadOnly Property CodiceFiscaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceFiscale
            End Get
        End Property
        Public ReadOnly Property NoteAziendaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNoteAzienda
            End Get
        End Property
        Public ReadOnly Property Capitale_SocialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCapitale_Sociale
            End Get
        End Property
        Public ReadOnly Property Iscrizione_CCIAAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIscrizione_CCIAA
            End Get
        End Property
        Public ReadOnly Property Nr_Iscrizione_CCIAAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNr_Iscrizione_CCIAA
            End Get
        End Property
        Public ReadOnly Property Data_Iscrizione_CCIAAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_Iscrizione_CCIAA
            End Get
        End Property
        Public ReadOnly Property Ufficio_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUfficio_Iva
            End Get
        End Property
        Public ReadOnly Property Inizio_AttivitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInizio_Attivita
            End Get
        End Property
        Public ReadOnly Property Codice_AttivitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodice_Attivita
            End Get
        End Property
        Public ReadOnly Property Descrizione_AttivitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrizione_Attivita
            End Get
        End Property
        Public ReadOnly Property Legale_RappColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLegale_Rapp
            End Get
        End Property
        Public ReadOnly Property Residenza_RappColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResidenza_Rapp
            End Get
        End Property
        Public ReadOnly Property Indirizzo_RappColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndirizzo_Rapp
            End Get
        End Property
        Public ReadOnly Property Cap_RappColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCap_Rapp
            End Get
        End Property
        Public ReadOnly Property Prov_RappColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProv_Rapp
            End Get
        End Property
        Public ReadOnly Property Luogo_Nasc_RappColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLuogo_Nasc_Rapp
            End Get
        End Property
        Public ReadOnly Property Pr_Luo_Nasc_RappColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPr_Luo_Nasc_Rapp
            End Get
        End Property
        Public ReadOnly Property Data_Nasc_RappColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_Nasc_Rapp
            End Get
        End Property
        Public ReadOnly Property Sesso_RappColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSesso_Rapp
            End Get
        End Property
        Public ReadOnly Property Cod_Fisc_RappColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCod_Fisc_Rapp
            End Get
        End Property
        Public ReadOnly Property Telefono_RappColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefono_Rapp
            End Get
        End Property
        Public ReadOnly Property Numero_Copie_DocumentiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Copie_Documenti
            End Get
        End Property
        Public ReadOnly Property Numero_Registrazione_Prima_Nota_GeneraleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumero_Registrazione_Prima_Nota_Generale
            End Get
        End Property
        Public ReadOnly Property Causale_Incasso_AutomaticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCausale_Incasso_Automatica
            End Get
        End Property
        Public ReadOnly Property Causale_Pagamento_AutomaticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCausale_Pagamento_Automatica
            End Get
        End Property
        Public ReadOnly Property Versamento_IvaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVersamento_Iva
            End Get
        End Property
        Public ReadOnly Property Credito_Iva_Inizio_AnnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCredito_Iva_Inizio_Anno
            End Get
        End Property
        Public ReadOnly Property Credito_Iva_Periodo_PrecedenteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCredito_Iva_Periodo_Precedente
            End Get
        End Property
        Public ReadOnly Property Progressivo_Libro_GiornaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProgressivo_Libro_Giornale
            End Get
        End Property
        Public ReadOnly Property Data_Libro_GiornaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnData_Libro_Giornale
            End Get
        End Property
        Public ReadOnly Property Valuta_di_ContoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnValuta_di_Conto
            End Get
        End Property
        Public ReadOnly Property Simbolo_Valuta_ContoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSimbolo_Valuta_Conto
            End Get
        End Property
        Public ReadOnly Property Cambio_Lira_EuroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCambio_Lira_Euro
            End Get
        End Property
        Public ReadOnly Property Decimali_QuantitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDecimali_Quantita
            End Get
        End Property
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        Public Default ReadOnly Property Item(ByVal index As Integer) As Anagrafica_AziendaRow
            Get
                Return CType(Me.Rows(index),Anagrafica_AziendaRow)
            End Get
        End Property
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Anagrafica_AziendaDataTable = CType(MyBase.Clone,Anagrafica_AziendaDataTable)
            cln.InitVars
            Return cln
        End Function
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Anagrafica_AziendaDataTable()
        End Function
        Friend Sub InitVars()
            Me.columnAnno = MyBase.Columns("Anno")
            Me.columnRagioneSociale = MyBase.Columns("RagioneSociale")
            Me.columnDescrizione = MyBase.Columns("Descrizione")
            Me.columnDescrizione2 = MyBase.Columns("Descrizione2")
            Me.columnCodice_Fiscale = MyBase.Columns("Codice_Fiscale")
            Me.columnPartitaIva = MyBase.Columns("PartitaIva")
            Me.columnIndirizzo = MyBase.Columns("Indirizzo")
            Me.columnCitta = MyBase.Columns("Citta")
            Me.columnCap = MyBase.Columns("Cap")
            Me.columnProvincia = MyBase.Columns("Provincia")
            Me.columnTelefono2 = MyBase.Columns("Telefono2")
            Me.columnTelefono = MyBase.Columns("Telefono")
            Me.columnFax = MyBase.Columns("Fax")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnIndirizzoInternet = MyBase.Columns("IndirizzoInternet")
            Me.columnImmagine_Logo = MyBase.Columns("Immagine_Logo")
            Me.columnCodiceFiscale = MyBase.Columns("CodiceFiscale")
            Me.columnNoteAzienda = MyBase.Columns("NoteAzienda")
            Me.columnCapitale_Sociale = MyBase.Columns("Capitale_Sociale")
            Me.columnIscrizione_CCIAA = MyBase.Columns("Iscrizione_CCIAA")
            Me.columnNr_Iscrizione_CCIAA = MyBase.Columns("Nr_Iscrizione_CCIAA")
            Me.columnData_Iscrizione_CCIAA = MyBase.Columns("Data_Iscrizione_CCIAA")
            Me.columnUfficio_Iva = MyBase.Columns("Ufficio_Iva")
            Me.columnInizio_Attivita = MyBase.Columns("Inizio_Attivita")
            Me.columnCodice_Attivita = MyBase.Columns("Codice_Attivita")
            Me.columnDescrizione_Attivita = MyBase.Columns("Descrizione_Attivita")
            Me.columnLegale_Rapp = MyBase.Columns("Legale_Rapp")
            Me.columnResidenza_Rapp = MyBase.Columns("Residenza_Rapp")
            Me.columnIndirizzo_Rapp = MyBase.Columns("Indirizzo_Rapp")
            Me.columnCap_Rapp = MyBase.Columns("Cap_Rapp")
            Me.columnProv_Rapp = MyBase.Columns("Prov_Rapp")
            Me.columnLuogo_Nasc_Rapp = MyBase.Columns("Luogo_Nasc_Rapp")
            Me.columnPr_Luo_Nasc_Rapp = MyBase.Columns("Pr_Luo_Nasc_Rapp")
            Me.columnData_Nasc_Rapp = MyBase.Columns("Data_Nasc_Rapp")
            Me.columnSesso_Rapp = MyBase.Columns("Sesso_Rapp")
            Me.columnCod_Fisc_Rapp = MyBase.Columns("Cod_Fisc_Rapp")
            Me.columnTelefono_Rapp = MyBase.Columns("Telefono_Rapp")
            Me.columnNumero_Copie_Documenti = MyBase.Columns("Numero_Copie_Documenti")
            Me.columnNumero_Registrazione_Prima_Nota_Generale = MyBase.Columns("Numero_Registrazione_Prima_Nota_Generale")
            Me.columnCausale_Incasso_Automatica = MyBase.Columns("Causale_Incasso_Automatica")
            Me.columnCausale_Pagamento_Automatica = MyBase.Columns("Causale_Pagamento_Automatica")
            Me.columnVersamento_Iva = MyBase.Columns("Versamento_Iva")
            Me.columnCredito_Iva_Inizio_Anno = MyBase.Columns("Credito_Iva_Inizio_Anno")
            Me.columnCredito_Iva_Periodo_Precedente = MyBase.Columns("Credito_Iva_Periodo_Precedente")
            Me.columnProgressivo_Libro_Giornale = MyBase.Columns("Progressivo_Libro_Giornale")
            Me.columnData_Libro_Giornale = MyBase.Columns("Data_Libro_Giornale")
            Me.columnValuta_di_Conto = MyBase.Columns("Valuta_di_Conto")
            Me.columnSimbolo_Valuta_Conto = MyBase.Columns("Simbolo_Valuta_Conto")
            Me.columnCambio_Lira_Euro = MyBase.Columns("Cambio_Lira_Euro")
            Me.columnDecimali_Quantita = MyBase.Columns("Decimali_Quantita")
        End Sub
        Private Sub InitClass()
            Me.columnAnno = New Global.System.Data.DataColumn("Anno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnno)
            Me.columnRagioneSociale = New Global.System.Data.DataColumn("RagioneSociale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRagioneSociale)
            Me.columnDescrizione = New Global.System.Data.DataColumn("Descrizione", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione)
            Me.columnDescrizione2 = New Global.System.Data.DataColumn("Descrizione2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione2)
            Me.columnCodice_Fiscale = New Global.System.Data.DataColumn("Codice_Fiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_Fiscale)
            Me.columnPartitaIva = New Global.System.Data.DataColumn("PartitaIva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartitaIva)
            Me.columnIndirizzo = New Global.System.Data.DataColumn("Indirizzo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo)
            Me.columnCitta = New Global.System.Data.DataColumn("Citta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCitta)
            Me.columnCap = New Global.System.Data.DataColumn("Cap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCap)
            Me.columnProvincia = New Global.System.Data.DataColumn("Provincia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProvincia)
            Me.columnTelefono2 = New Global.System.Data.DataColumn("Telefono2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono2)
            Me.columnTelefono = New Global.System.Data.DataColumn("Telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono)
            Me.columnFax = New Global.System.Data.DataColumn("Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnIndirizzoInternet = New Global.System.Data.DataColumn("IndirizzoInternet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzoInternet)
            Me.columnImmagine_Logo = New Global.System.Data.DataColumn("Immagine_Logo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImmagine_Logo)
            Me.columnCodiceFiscale = New Global.System.Data.DataColumn("CodiceFiscale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceFiscale)
            Me.columnNoteAzienda = New Global.System.Data.DataColumn("NoteAzienda", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoteAzienda)
            Me.columnCapitale_Sociale = New Global.System.Data.DataColumn("Capitale_Sociale", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCapitale_Sociale)
            Me.columnIscrizione_CCIAA = New Global.System.Data.DataColumn("Iscrizione_CCIAA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIscrizione_CCIAA)
            Me.columnNr_Iscrizione_CCIAA = New Global.System.Data.DataColumn("Nr_Iscrizione_CCIAA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNr_Iscrizione_CCIAA)
            Me.columnData_Iscrizione_CCIAA = New Global.System.Data.DataColumn("Data_Iscrizione_CCIAA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData_Iscrizione_CCIAA)
            Me.columnUfficio_Iva = New Global.System.Data.DataColumn("Ufficio_Iva", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUfficio_Iva)
            Me.columnInizio_Attivita = New Global.System.Data.DataColumn("Inizio_Attivita", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInizio_Attivita)
            Me.columnCodice_Attivita = New Global.System.Data.DataColumn("Codice_Attivita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodice_Attivita)
            Me.columnDescrizione_Attivita = New Global.System.Data.DataColumn("Descrizione_Attivita", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrizione_Attivita)
            Me.columnLegale_Rapp = New Global.System.Data.DataColumn("Legale_Rapp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLegale_Rapp)
            Me.columnResidenza_Rapp = New Global.System.Data.DataColumn("Residenza_Rapp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResidenza_Rapp)
            Me.columnIndirizzo_Rapp = New Global.System.Data.DataColumn("Indirizzo_Rapp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndirizzo_Rapp)
            Me.columnCap_Rapp = New Global.System.Data.DataColumn("Cap_Rapp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCap_Rapp)
            Me.columnProv_Rapp = New Global.System.Data.DataColumn("Prov_Rapp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProv_Rapp)
            Me.columnLuogo_Nasc_Rapp = New Global.System.Data.DataColumn("Luogo_Nasc_Rapp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLuogo_Nasc_Rapp)
            Me.columnPr_Luo_Nasc_Rapp = New Global.System.Data.DataColumn("Pr_Luo_Nasc_Rapp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPr_Luo_Nasc_Rapp)
            Me.columnData_Nasc_Rapp = New Global.System.Data.DataColumn("Data_Nasc_Rapp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData_Nasc_Rapp)
            Me.columnSesso_Rapp = New Global.System.Data.DataColumn("Sesso_Rapp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSesso_Rapp)
            Me.columnCod_Fisc_Rapp = New Global.System.Data.DataColumn("Cod_Fisc_Rapp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCod_Fisc_Rapp)
            Me.columnTelefono_Rapp = New Global.System.Data.DataColumn("Telefono_Rapp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefono_Rapp)
            Me.columnNumero_Copie_Documenti = New Global.System.Data.DataColumn("Numero_Copie_Documenti", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Copie_Documenti)
            Me.columnNumero_Registrazione_Prima_Nota_Generale = New Global.System.Data.DataColumn("Numero_Registrazione_Prima_Nota_Generale", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumero_Registrazione_Prima_Nota_Generale)
            Me.columnCausale_Incasso_Automatica = New Global.System.Data.DataColumn("Causale_Incasso_Automatica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausale_Incasso_Automatica)
            Me.columnCausale_Pagamento_Automatica = New Global.System.Data.DataColumn("Causale_Pagamento_Automatica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCausale_Pagamento_Automatica)
            Me.columnVersamento_Iva = New Global.System.Data.DataColumn("Versamento_Iva", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVersamento_Iva)
            Me.columnCredito_Iva_Inizio_Anno = New Global.System.Data.DataColumn("Credito_Iva_Inizio_Anno", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCredito_Iva_Inizio_Anno)
            Me.columnCredito_Iva_Periodo_Precedente = New Global.System.Data.DataColumn("Credito_Iva_Periodo_Precedente", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCredito_Iva_Periodo_Precedente)
            Me.columnProgressivo_Libro_Giornale = New Global.System.Data.DataColumn("Progressivo_Libro_Giornale", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProgressivo_Libro_Giornale)
            Me.columnData_Libro_Giornale = New Global.System.Data.DataColumn("Data_Libro_Giornale", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnData_Libro_Giornale)
            Me.columnValuta_di_Conto = New Global.System.Data.DataColumn("Valuta_di_Conto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValuta_di_Conto)
            Me.columnSimbolo_Valuta_Conto = New Global.System.Data.DataColumn("Simbolo_Valuta_Conto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSimbolo_Valuta_Conto)
            Me.columnCambio_Lira_Euro = New Global.System.Data.DataColumn("Cambio_Lira_Euro", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCambio_Lira_Euro)
            Me.columnDecimali_Quantita = New Global.System.Data.DataColumn("Decimali_Quantita", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDecimali_Quantita)
        End Sub
        Public Function NewAnagrafica_AziendaRow() As Anagrafica_AziendaRow
            Return CType(Me.NewRow,Anagrafica_AziendaRow)
        End Function
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Anagrafica_AziendaRow(builder)
        End Function
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Anagrafica_AziendaRow)
        End Function
    End Class
    Partial Public Class TestaDocRow
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTestaDoc = CType(Me.Table,TestaDocDataTable)
        End Sub
    End Class

    Public Class TestaDocRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As TestaDocRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As TestaDocRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As TestaDocRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    Public Class RigheDocumentoRowChangeEvent
        Inherits Global.System.EventArgs
        Private eventRow As RigheDocumentoRow
        Private eventAction As Global.System.Data.DataRowAction
        Public Sub New(ByVal row As RigheDocumentoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        Public ReadOnly Property Row() As RigheDocumentoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

Namespace DSTableAdapters
    Friend Module DSRiempi
        Friend Function Riempi(ByVal strConn As String, ByVal svuota As Boolean, ByVal tabella As Global.System.Data.DataTable, ByVal strsql As String) As Integer
            Dim conn As New Global.System.Data.OleDb.OleDbConnection(If(strConn, "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & Global.System.Windows.Forms.Application.StartupPath & "\Magazzino.accdb"))
            conn.Open()
            If svuota Then tabella.Clear()
            Riempi = New Global.System.Data.OleDb.OleDbDataAdapter(strsql, conn).Fill(tabella)
            conn.Close()
        End Function
    End Module
    Partial Public Class TestaDocTableAdapter
        Inherits Global.System.ComponentModel.Component
        Public Property ConnectionString As String
        Public Property ClearBeforeFill As Boolean = True
        Public Overridable Overloads Function Fill(ByVal dataTable As DS.TestaDocDataTable) As Integer
            Return Riempi(Me.ConnectionString, Me.ClearBeforeFill, dataTable, "SELECT Anagrafiche.*, Stampa.*, Stampa.Progressivo AS progressivo, Vettori.Nominativo AS vettore, " & _
                " Vettori.CodVettore, ModalitaPagamento.ModalitaPagamento, ModalitaPagamento.CodPagamento " & _
                " FROM Vettori RIGHT JOIN ((Stampa LEFT JOIN Anagrafiche ON Stampa.RcodCliente =  anagrafiche.CodAnagrafica) LEFT JOIN ModalitaPagamento ON Stampa.RcodPagamento =  ModalitaPagamento.CodPagamento) ON Vettori.CodVettore = Stampa.RcodVettore")
        End Function
    End Class
    Partial Public Class RigheDocumentoTableAdapter
        Inherits Global.System.ComponentModel.Component
        Public Property ConnectionString As String
        Public Property ClearBeforeFill As Boolean = True
        Public Overridable Overloads Function Fill(ByVal dataTable As DS.RigheDocumentoDataTable) As Integer
            Return Riempi(Me.ConnectionString, Me.ClearBeforeFill, dataTable, "SELECT * FROM RigheDocumento")
        End Function
    End Class
    Partial Public Class Anagrafica_AziendaTableAdapter
        Inherits Global.System.ComponentModel.Component
        Public Property ConnectionString As String
        Public Property ClearBeforeFill As Boolean = True
        Public Overridable Overloads Function Fill(ByVal dataTable As DS.Anagrafica_AziendaDataTable) As Integer
            Return Riempi(Me.ConnectionString, Me.ClearBeforeFill, dataTable, "SELECT * FROM Anagrafica_Azienda")
        End Function
    End Class
End Namespace
