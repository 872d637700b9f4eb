Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_Carico
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Carico", GetType(_FRM_Carico).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property AggiuntiModificaarticolo() As String
            Get
                Return ResourceManager.GetString("AggiuntiModificaarticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzionearticoloinesistenteononinserito() As String
            Get
                Return ResourceManager.GetString("Attenzionearticoloinesistenteononinserito", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneEstatacancellataunatipologiaacuifacevariferimentounarticolonellastampaverrastampatalatipologiamaseverrAmodificatoildocumentolatipologiapuocambiare() As String
            Get
                Return ResourceManager.GetString("AttenzioneEstatacancellataunatipologiaacuifacevariferimentounarticolonellastampaverrastampatalatipologiamaseverrAmodificatoildocumentolatipologiapuocambiare", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzioneinseirevalorenumerico() As String
            Get
                Return ResourceManager.GetString("Attenzioneinseirevalorenumerico", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzioneinserireunadataditipovalido() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserireunadataditipovalido", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzionepervisualizzaregliarticolidiunfornitoreselezionareilfornitore() As String
            Get
                Return ResourceManager.GetString("Attenzionepervisualizzaregliarticolidiunfornitoreselezionareilfornitore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzionesalvarelastampaprimadiinseriregliarticoli() As String
            Get
                Return ResourceManager.GetString("Attenzionesalvarelastampaprimadiinseriregliarticoli", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzionesalvareprimalastampapereffettuarelinserimentodegliarticoli() As String
            Get
                Return ResourceManager.GetString("Attenzionesalvareprimalastampapereffettuarelinserimentodegliarticoli", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzioneselezionareilmagazzinoperilcarico() As String
            Get
                Return ResourceManager.GetString("Attenzioneselezionareilmagazzinoperilcarico", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Caricasoloarticolidelfornitoreselezionato() As String
            Get
                Return ResourceManager.GetString("Caricasoloarticolidelfornitoreselezionato", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Carico() As String
            Get
                Return ResourceManager.GetString("Carico", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Codarticolo() As String
            Get
                Return ResourceManager.GetString("Codarticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Codice() As String
            Get
                Return ResourceManager.GetString("Codice", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodiceArticolO() As String
            Get
                Return ResourceManager.GetString("CodiceArticolO", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodiceBarre() As String
            Get
                Return ResourceManager.GetString("CodiceBarre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodRIgaDOcumento() As String
            Get
                Return ResourceManager.GetString("CodRIgaDOcumento", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodTipologia() As String
            Get
                Return ResourceManager.GetString("CodTipologia", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Conferma() As String
            Get
                Return ResourceManager.GetString("Conferma", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Confermalaselezionedellarticolo() As String
            Get
                Return ResourceManager.GetString("Confermalaselezionedellarticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property consentediselezionareilfornitore() As String
            Get
                Return ResourceManager.GetString("consentediselezionareilfornitore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Contante() As String
            Get
                Return ResourceManager.GetString("Contante", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DataCarico() As String
            Get
                Return ResourceManager.GetString("DataCarico", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Descrizione() As String
            Get
                Return ResourceManager.GetString("Descrizione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescTipologia() As String
            Get
                Return ResourceManager.GetString("DescTipologia", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DG_Descrizione() As String
            Get
                Return ResourceManager.GetString("DG_Descrizione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DG_Imponibile() As String
            Get
                Return ResourceManager.GetString("DG_Imponibile", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DG_Importo() As String
            Get
                Return ResourceManager.GetString("DG_Importo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DG_Iva() As String
            Get
                Return ResourceManager.GetString("DG_Iva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DG_Prezzo() As String
            Get
                Return ResourceManager.GetString("DG_Prezzo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DG_Quantita() As String
            Get
                Return ResourceManager.GetString("DG_Quantita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DG_RCodarticolo() As String
            Get
                Return ResourceManager.GetString("DG_RCodarticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DG_ScontoDue() As String
            Get
                Return ResourceManager.GetString("DG_ScontoDue", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DG_ScontoUno() As String
            Get
                Return ResourceManager.GetString("DG_ScontoUno", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DG_Tipologia() As String
            Get
                Return ResourceManager.GetString("DG_Tipologia", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DG_UnitaMisura() As String
            Get
                Return ResourceManager.GetString("DG_UnitaMisura", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FatturaAcquisto() As String
            Get
                Return ResourceManager.GetString("FatturaAcquisto", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Fornitore() As String
            Get
                Return ResourceManager.GetString("Fornitore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FornitoredellArticolosesiselezionailfornitorenellalistadegliarticoli() As String
            Get
                Return ResourceManager.GetString("FornitoredellArticolosesiselezionailfornitorenellalistadegliarticoli", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Imponibile() As String
            Get
                Return ResourceManager.GetString("Imponibile", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Importo() As String
            Get
                Return ResourceManager.GetString("Importo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Iva() As String
            Get
                Return ResourceManager.GetString("Iva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Lista() As String
            Get
                Return ResourceManager.GetString("Lista", resourceCulture)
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
        
        Friend Shared ReadOnly Property messaggio() As String
            Get
                Return ResourceManager.GetString("messaggio", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MicrosoftSansSerif() As String
            Get
                Return ResourceManager.GetString("MicrosoftSansSerif", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NomedelClientesesceltodallalistavieneinseritoilnomeedilcognome() As String
            Get
                Return ResourceManager.GetString("NomedelClientesesceltodallalistavieneinseritoilnomeedilcognome", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NoteCarico() As String
            Get
                Return ResourceManager.GetString("NoteCarico", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NumeroDocPoint() As String
            Get
                Return ResourceManager.GetString("NumeroDocPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Nuovo() As String
            Get
                Return ResourceManager.GetString("Nuovo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Pagamento() As String
            Get
                Return ResourceManager.GetString("Pagamento", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Pagato() As String
            Get
                Return ResourceManager.GetString("Pagato", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Prezzo() As String
            Get
                Return ResourceManager.GetString("Prezzo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property QPointta() As String
            Get
                Return ResourceManager.GetString("QPointta", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RimuoviRiga() As String
            Get
                Return ResourceManager.GetString("RimuoviRiga", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RmuovelaRigaSelezionata() As String
            Get
                Return ResourceManager.GetString("RmuovelaRigaSelezionata", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Salva() As String
            Get
                Return ResourceManager.GetString("Salva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ScontoDue() As String
            Get
                Return ResourceManager.GetString("ScontoDue", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ScontoUno() As String
            Get
                Return ResourceManager.GetString("ScontoUno", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Seisicurodicancellarequestocarico() As String
            Get
                Return ResourceManager.GetString("Seisicurodicancellarequestocarico", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Seleziona() As String
            Get
                Return ResourceManager.GetString("Seleziona", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Stampa() As String
            Get
                Return ResourceManager.GetString("Stampa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Stampalasessionedicaricopresente() As String
            Get
                Return ResourceManager.GetString("Stampalasessionedicaricopresente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property StampasalvataPointPointPoint() As String
            Get
                Return ResourceManager.GetString("StampasalvataPointPointPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property tab() As String
            Get
                Return ResourceManager.GetString("tab", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TipoDocPoint() As String
            Get
                Return ResourceManager.GetString("TipoDocPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TipoDocumento() As String
            Get
                Return ResourceManager.GetString("TipoDocumento", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Tipologia() As String
            Get
                Return ResourceManager.GetString("Tipologia", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Totale() As String
            Get
                Return ResourceManager.GetString("Totale", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TOTPointiva() As String
            Get
                Return ResourceManager.GetString("TOTPointiva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UPointMPoint() As String
            Get
                Return ResourceManager.GetString("UPointMPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VisualizzalalistadeiAnagraficheinseritiscegliendounClienteicampicorri() As String
            Get
                Return ResourceManager.GetString("VisualizzalalistadeiAnagraficheinseritiscegliendounClienteicampicorri", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VisualizzalalistadeiMovimentiEffettuati() As String
            Get
                Return ResourceManager.GetString("VisualizzalalistadeiMovimentiEffettuati", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
