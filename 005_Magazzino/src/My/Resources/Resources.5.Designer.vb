Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class _FRM_Anagrafica
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Anagrafica", GetType(_FRM_Anagrafica).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property Agente() As String
            Get
                Return ResourceManager.GetString("Agente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AltriDati() As String
            Get
                Return ResourceManager.GetString("AltriDati", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Anagrafiche() As String
            Get
                Return ResourceManager.GetString("Anagrafiche", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Annulla() As String
            Get
                Return ResourceManager.GetString("Annulla", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Articolo() As String
            Get
                Return ResourceManager.GetString("Articolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneDocumentononvalido() As String
            Get
                Return ResourceManager.GetString("AttenzioneDocumentononvalido", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneinserireDataValida() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserireDataValida", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzioneinserireillistinoprezzidaassociarealcliente() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserireillistinoprezzidaassociarealcliente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneinserireNominativo() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserireNominativo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzioneinserirevalorenumerico() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserirevalorenumerico", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneNazionalitanonvalida() As String
            Get
                Return ResourceManager.GetString("AttenzioneNazionalitanonvalida", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CancellareilClienteselezionato() As String
            Get
                Return ResourceManager.GetString("CancellareilClienteselezionato", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cellulare() As String
            Get
                Return ResourceManager.GetString("Cellulare", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Citta() As String
            Get
                Return ResourceManager.GetString("Citta", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cliente() As String
            Get
                Return ResourceManager.GetString("Cliente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ClientecancellatoCorrettamente() As String
            Get
                Return ResourceManager.GetString("ClientecancellatoCorrettamente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ClienteInseritoCorrettamente() As String
            Get
                Return ResourceManager.GetString("ClienteInseritoCorrettamente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ClienteModificatoCorrettamente() As String
            Get
                Return ResourceManager.GetString("ClienteModificatoCorrettamente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodAnagrafica() As String
            Get
                Return ResourceManager.GetString("CodAnagrafica", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Codcliente() As String
            Get
                Return ResourceManager.GetString("Codcliente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Codice() As String
            Get
                Return ResourceManager.GetString("Codice", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodicedelDocumentodiidentita() As String
            Get
                Return ResourceManager.GetString("CodicedelDocumentodiidentita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodiceDocumento() As String
            Get
                Return ResourceManager.GetString("CodiceDocumento", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodPointFisc() As String
            Get
                Return ResourceManager.GetString("CodPointFisc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CPointAPointPPoint() As String
            Get
                Return ResourceManager.GetString("CPointAPointPPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property data() As String
            Get
                Return ResourceManager.GetString("data", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DataNascita() As String
            Get
                Return ResourceManager.GetString("DataNascita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescrizioneDue() As String
            Get
                Return ResourceManager.GetString("DescrizioneDue", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Determinaillistinoprezzidaassociareaquestocliente() As String
            Get
                Return ResourceManager.GetString("Determinaillistinoprezzidaassociareaquestocliente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Dettaglio() As String
            Get
                Return ResourceManager.GetString("Dettaglio", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Documento() As String
            Get
                Return ResourceManager.GetString("Documento", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EMail() As String
            Get
                Return ResourceManager.GetString("EMail", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property entieverratrattatocomeuncliente() As String
            Get
                Return ResourceManager.GetString("entieverratrattatocomeuncliente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property EsenteIva() As String
            Get
                Return ResourceManager.GetString("EsenteIva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Femminile() As String
            Get
                Return ResourceManager.GetString("Femminile", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FidoCliente() As String
            Get
                Return ResourceManager.GetString("FidoCliente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Fornitore() As String
            Get
                Return ResourceManager.GetString("Fornitore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property gentieverratrattatocomeunAgente() As String
            Get
                Return ResourceManager.GetString("gentieverratrattatocomeunAgente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GestioneAnagrafica() As String
            Get
                Return ResourceManager.GetString("GestioneAnagrafica", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property iatorieverratrattatocomemediatore() As String
            Get
                Return ResourceManager.GetString("iatorieverratrattatocomemediatore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Indirizzo() As String
            Get
                Return ResourceManager.GetString("Indirizzo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property inquestacasellapossibileinseriresiailcodicefiscalesialapartitaiva() As String
            Get
                Return ResourceManager.GetString("inquestacasellapossibileinseriresiailcodicefiscalesialapartitaiva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IvaPredefinita() As String
            Get
                Return ResourceManager.GetString("IvaPredefinita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Lista() As String
            Get
                Return ResourceManager.GetString("Lista", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ListaArticoliVendutidaStampe() As String
            Get
                Return ResourceManager.GetString("ListaArticoliVendutidaStampe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Listino() As String
            Get
                Return ResourceManager.GetString("Listino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property logPointtxt() As String
            Get
                Return ResourceManager.GetString("logPointtxt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property LuogoNascita() As String
            Get
                Return ResourceManager.GetString("LuogoNascita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Maschile() As String
            Get
                Return ResourceManager.GetString("Maschile", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Mediatore() As String
            Get
                Return ResourceManager.GetString("Mediatore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MicrosoftSansSerif() As String
            Get
                Return ResourceManager.GetString("MicrosoftSansSerif", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Modifica() As String
            Get
                Return ResourceManager.GetString("Modifica", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Nascita() As String
            Get
                Return ResourceManager.GetString("Nascita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Nazionalita() As String
            Get
                Return ResourceManager.GetString("Nazionalita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Nelcasodiunadittaimmetterequiintestazione() As String
            Get
                Return ResourceManager.GetString("Nelcasodiunadittaimmetterequiintestazione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NomedelClienteoRagioneSocialedellaDitta() As String
            Get
                Return ResourceManager.GetString("NomedelClienteoRagioneSocialedellaDitta", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Nominativo() As String
            Get
                Return ResourceManager.GetString("Nominativo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Note() As String
            Get
                Return ResourceManager.GetString("Note", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ntorieverratrattatocomeunfornitore() As String
            Get
                Return ResourceManager.GetString("ntorieverratrattatocomeunfornitore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NumeroAnagrafiche() As String
            Get
                Return ResourceManager.GetString("NumeroAnagrafiche", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Nuovo() As String
            Get
                Return ResourceManager.GetString("Nuovo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Password() As String
            Get
                Return ResourceManager.GetString("Password", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Passwordperaccederealsitoweb() As String
            Get
                Return ResourceManager.GetString("Passwordperaccederealsitoweb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PersonaFisica() As String
            Get
                Return ResourceManager.GetString("PersonaFisica", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Personale() As String
            Get
                Return ResourceManager.GetString("Personale", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PointPoint() As String
            Get
                Return ResourceManager.GetString("PointPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PPointIva() As String
            Get
                Return ResourceManager.GetString("PPointIva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Provincia() As String
            Get
                Return ResourceManager.GetString("Provincia", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Recapiti() As String
            Get
                Return ResourceManager.GetString("Recapiti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RigaNominativo() As String
            Get
                Return ResourceManager.GetString("RigaNominativo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Salva() As String
            Get
                Return ResourceManager.GetString("Salva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Salvareleimpostazioni() As String
            Get
                Return ResourceManager.GetString("Salvareleimpostazioni", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Sconto() As String
            Get
                Return ResourceManager.GetString("Sconto", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property selezionandoquestaopzionequestoutenteverravisualizzatonellalistadegliA() As String
            Get
                Return ResourceManager.GetString("selezionandoquestaopzionequestoutenteverravisualizzatonellalistadegliA", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeicli() As String
            Get
                Return ResourceManager.GetString("selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeicli", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeifor() As String
            Get
                Return ResourceManager.GetString("selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeifor", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeimed() As String
            Get
                Return ResourceManager.GetString("selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeimed", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeitra() As String
            Get
                Return ResourceManager.GetString("selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeitra", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeivet() As String
            Get
                Return ResourceManager.GetString("selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeivet", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property selezionandoquestaopzionequestoutenteverravisualizzatonellalistadelper() As String
            Get
                Return ResourceManager.GetString("selezionandoquestaopzionequestoutenteverravisualizzatonellalistadelper", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Sesso() As String
            Get
                Return ResourceManager.GetString("Sesso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SommaQuantita() As String
            Get
                Return ResourceManager.GetString("SommaQuantita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property sonaleeverratrattatocomepersonale() As String
            Get
                Return ResourceManager.GetString("sonaleeverratrattatocomepersonale", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property sportatoriieverratrattatocomeuntrasportatore() As String
            Get
                Return ResourceManager.GetString("sportatoriieverratrattatocomeuntrasportatore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Stampa() As String
            Get
                Return ResourceManager.GetString("Stampa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tab() As String
            Get
                Return ResourceManager.GetString("tab", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Telefono() As String
            Get
                Return ResourceManager.GetString("Telefono", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TipodiDocumentodiidentitaspingereilPulsantepervisualizzarelaLista() As String
            Get
                Return ResourceManager.GetString("TipodiDocumentodiidentitaspingereilPulsantepervisualizzarelaLista", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property torieverratrattatocomeunvettore() As String
            Get
                Return ResourceManager.GetString("torieverratrattatocomeunvettore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Trasportatore() As String
            Get
                Return ResourceManager.GetString("Trasportatore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Username() As String
            Get
                Return ResourceManager.GetString("Username", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Usernameperlaccessoalsitoweb() As String
            Get
                Return ResourceManager.GetString("Usernameperlaccessoalsitoweb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Vettore() As String
            Get
                Return ResourceManager.GetString("Vettore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property visualizzalalistadellecittAsalvateneldatabase() As String
            Get
                Return ResourceManager.GetString("visualizzalalistadellecittAsalvateneldatabase", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Visualizzalalistadelleprovinciecontenuteneldatabase() As String
            Get
                Return ResourceManager.GetString("Visualizzalalistadelleprovinciecontenuteneldatabase", resourceCulture)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class _FRM_AnagraficaAzienda
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_AnagraficaAzienda", GetType(_FRM_AnagraficaAzienda).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property Anagrafica() As String
            Get
                Return ResourceManager.GetString("Anagrafica", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AnagraficaAzienda() As String
            Get
                Return ResourceManager.GetString("AnagraficaAzienda", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Annulla() As String
            Get
                Return ResourceManager.GetString("Annulla", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Arial() As String
            Get
                Return ResourceManager.GetString("Arial", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneInserirelaragionesociale() As String
            Get
                Return ResourceManager.GetString("AttenzioneInserirelaragionesociale", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cap() As String
            Get
                Return ResourceManager.GetString("Cap", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Citta() As String
            Get
                Return ResourceManager.GetString("Citta", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodiceFiscale() As String
            Get
                Return ResourceManager.GetString("CodiceFiscale", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Email() As String
            Get
                Return ResourceManager.GetString("Email", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Esci() As String
            Get
                Return ResourceManager.GetString("Esci", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Fax() As String
            Get
                Return ResourceManager.GetString("Fax", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Immagineimpostatanontrovata() As String
            Get
                Return ResourceManager.GetString("Immagineimpostatanontrovata", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ImmagineLogo() As String
            Get
                Return ResourceManager.GetString("ImmagineLogo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ImmagineLogoAziendale() As String
            Get
                Return ResourceManager.GetString("ImmagineLogoAziendale", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Immagini() As String
            Get
                Return ResourceManager.GetString("Immagini", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ImmaginiAziendaPointbmp() As String
            Get
                Return ResourceManager.GetString("ImmaginiAziendaPointbmp", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Indirizzo() As String
            Get
                Return ResourceManager.GetString("Indirizzo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IndPointInternet() As String
            Get
                Return ResourceManager.GetString("IndPointInternet", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Inserimentoeffettuatoconsuccesso() As String
            Get
                Return ResourceManager.GetString("Inserimentoeffettuatoconsuccesso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Lista() As String
            Get
                Return ResourceManager.GetString("Lista", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Modifica() As String
            Get
                Return ResourceManager.GetString("Modifica", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NoteAzienda() As String
            Get
                Return ResourceManager.GetString("NoteAzienda", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Nuovo() As String
            Get
                Return ResourceManager.GetString("Nuovo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PartitaIva() As String
            Get
                Return ResourceManager.GetString("PartitaIva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Provincia() As String
            Get
                Return ResourceManager.GetString("Provincia", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RagioneSociale() As String
            Get
                Return ResourceManager.GetString("RagioneSociale", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Salva() As String
            Get
                Return ResourceManager.GetString("Salva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Stampa() As String
            Get
                Return ResourceManager.GetString("Stampa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Telefono() As String
            Get
                Return ResourceManager.GetString("Telefono", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TelefonoDue() As String
            Get
                Return ResourceManager.GetString("TelefonoDue", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Varie() As String
            Get
                Return ResourceManager.GetString("Varie", resourceCulture)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class _FRM_AnnoContabile
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_AnnoContabile", GetType(_FRM_AnnoContabile).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property Arial() As String
            Get
                Return ResourceManager.GetString("Arial", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneinserireNumerovalidoperannocontabile() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserireNumerovalidoperannocontabile", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzioneinserirenuovoannocontabile() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserirenuovoannocontabile", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Avvia() As String
            Get
                Return ResourceManager.GetString("Avvia", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AvvialaProceduradicreazionenuovoanno() As String
            Get
                Return ResourceManager.GetString("AvvialaProceduradicreazionenuovoanno", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ChiusuraAnnoContabile() As String
            Get
                Return ResourceManager.GetString("ChiusuraAnnoContabile", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CreazioneNuovoannoriuscitaCorrettamentereimpostareilDSNversoilnuovoDatabase() As String
            Get
                Return ResourceManager.GetString("CreazioneNuovoannoriuscitaCorrettamentereimpostareilDSNversoilnuovoDatabase", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DatabaseinCorso() As String
            Get
                Return ResourceManager.GetString("DatabaseinCorso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DatabaseNuovoAnno() As String
            Get
                Return ResourceManager.GetString("DatabaseNuovoAnno", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property databasePointaccdb() As String
            Get
                Return ResourceManager.GetString("databasePointaccdb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Help() As String
            Get
                Return ResourceManager.GetString("Help", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property immettereilnuovoannocontabile() As String
            Get
                Return ResourceManager.GetString("immettereilnuovoannocontabile", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property logPointtxt() As String
            Get
                Return ResourceManager.GetString("logPointtxt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Magazzino() As String
            Get
                Return ResourceManager.GetString("Magazzino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MagazzinoPointaccdb() As String
            Get
                Return ResourceManager.GetString("MagazzinoPointaccdb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NuovoAnnoContabile() As String
            Get
                Return ResourceManager.GetString("NuovoAnnoContabile", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Pointaccdb() As String
            Get
                Return ResourceManager.GetString("Pointaccdb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property selezionareildatabaseconcuisistalavorando() As String
            Get
                Return ResourceManager.GetString("selezionareildatabaseconcuisistalavorando", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property specificareladirectoryincuicreareildatabaseperilnuovoannoContabile() As String
            Get
                Return ResourceManager.GetString("specificareladirectoryincuicreareildatabaseperilnuovoannoContabile", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
