Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_ScontiEPromozioni
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_ScontiEPromozioni", GetType(_FRM_ScontiEPromozioni).Assembly)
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
        
        Friend Shared ReadOnly Property AggiornarelePromozioni() As String
            Get
                Return ResourceManager.GetString("AggiornarelePromozioni", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Al() As String
            Get
                Return ResourceManager.GetString("Al", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Arial() As String
            Get
                Return ResourceManager.GetString("Arial", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Articolo() As String
            Get
                Return ResourceManager.GetString("Articolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzionealcuniarticolisonogiastatiinseritiprecedentemente() As String
            Get
                Return ResourceManager.GetString("Attenzionealcuniarticolisonogiastatiinseritiprecedentemente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneinserireilPrezzoFisso() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserireilPrezzoFisso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneinserireladatadifinePromozione() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserireladatadifinePromozione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneinserireladatadiinizioPromozione() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserireladatadiinizioPromozione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneInserireScontodaapplicare() As String
            Get
                Return ResourceManager.GetString("AttenzioneInserireScontodaapplicare", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property attenzioneinserirevalorenumericoperPrezzoFisso() As String
            Get
                Return ResourceManager.GetString("attenzioneinserirevalorenumericoperPrezzoFisso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property attenzioneinserirevalorenumericoperScontoDue() As String
            Get
                Return ResourceManager.GetString("attenzioneinserirevalorenumericoperScontoDue", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property attenzioneinserirevalorenumericoScontoUno() As String
            Get
                Return ResourceManager.GetString("attenzioneinserirevalorenumericoScontoUno", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneladataInizioPromozioneEpiugrandediquelladiFinePromozione() As String
            Get
                Return ResourceManager.GetString("AttenzioneladataInizioPromozioneEpiugrandediquelladiFinePromozione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzionelarticolohagiaricevutounapromozione() As String
            Get
                Return ResourceManager.GetString("Attenzionelarticolohagiaricevutounapromozione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Categoria() As String
            Get
                Return ResourceManager.GetString("Categoria", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Categorie() As String
            Get
                Return ResourceManager.GetString("Categorie", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Codice() As String
            Get
                Return ResourceManager.GetString("Codice", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ConfermareEliminazioneArticolo() As String
            Get
                Return ResourceManager.GetString("ConfermareEliminazioneArticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Dal() As String
            Get
                Return ResourceManager.GetString("Dal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DataFine() As String
            Get
                Return ResourceManager.GetString("DataFine", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DataInizio() As String
            Get
                Return ResourceManager.GetString("DataInizio", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Descrizione() As String
            Get
                Return ResourceManager.GetString("Descrizione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property deseleziona() As String
            Get
                Return ResourceManager.GetString("deseleziona", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DeselezionaTutto() As String
            Get
                Return ResourceManager.GetString("DeselezionaTutto", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property eliminaarticolo() As String
            Get
                Return ResourceManager.GetString("eliminaarticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property eliminapromozione() As String
            Get
                Return ResourceManager.GetString("eliminapromozione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Eseguirelavariazionedegliarticoli() As String
            Get
                Return ResourceManager.GetString("Eseguirelavariazionedegliarticoli", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property impostazionePromozione() As String
            Get
                Return ResourceManager.GetString("impostazionePromozione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntervalloPromozione() As String
            Get
                Return ResourceManager.GetString("IntervalloPromozione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property logPointtxt() As String
            Get
                Return ResourceManager.GetString("logPointtxt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ModificaPromozione() As String
            Get
                Return ResourceManager.GetString("ModificaPromozione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property nellarcoditempochesiEinserito() As String
            Get
                Return ResourceManager.GetString("nellarcoditempochesiEinserito", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PosizioneMagazzino() As String
            Get
                Return ResourceManager.GetString("PosizioneMagazzino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PrezzoFisso() As String
            Get
                Return ResourceManager.GetString("PrezzoFisso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProcedereconleliminazionedellaPromozione() As String
            Get
                Return ResourceManager.GetString("ProcedereconleliminazionedellaPromozione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SalvaPromozione() As String
            Get
                Return ResourceManager.GetString("SalvaPromozione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SceltaArticoli() As String
            Get
                Return ResourceManager.GetString("SceltaArticoli", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Sconti() As String
            Get
                Return ResourceManager.GetString("Sconti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ScontiEPromozioni() As String
            Get
                Return ResourceManager.GetString("ScontiEPromozioni", resourceCulture)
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
        
        Friend Shared ReadOnly Property seleziona() As String
            Get
                Return ResourceManager.GetString("seleziona", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SelezionaTutto() As String
            Get
                Return ResourceManager.GetString("SelezionaTutto", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SottoCategoria() As String
            Get
                Return ResourceManager.GetString("SottoCategoria", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SottoCategorie() As String
            Get
                Return ResourceManager.GetString("SottoCategorie", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
