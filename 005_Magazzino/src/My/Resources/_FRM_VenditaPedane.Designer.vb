Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class _FRM_VenditaPedane

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_VenditaPedane", GetType(_FRM_VenditaPedane).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property Annulla() As String
            Get
                Return ResourceManager.GetString("Annulla", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneEstatacambiataladatadisistemasipregadiReimpostarlaperladataincorso() As String
            Get
                Return ResourceManager.GetString("AttenzioneEstatacambiataladatadisistemasipregadiReimpostarlaperladataincorso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneinserirePedana() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserirePedana", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneinserireTrasportatore() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserireTrasportatore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzioneinserirevalorenumericoperprezzo() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserirevalorenumericoperprezzo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzioneinserirevalorenumericoperquantitadata() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserirevalorenumericoperquantitadata", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzioneinserirevalorenumericoperquantitaricevuta() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserirevalorenumericoperquantitaricevuta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzioneselezionareiltrasportatorepervisualizzareilsaldo() As String
            Get
                Return ResourceManager.GetString("Attenzioneselezionareiltrasportatorepervisualizzareilsaldo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cliente() As String
            Get
                Return ResourceManager.GetString("Cliente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CodVendita() As String
            Get
                Return ResourceManager.GetString("CodVendita", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Data() As String
            Get
                Return ResourceManager.GetString("Data", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ELiminazioneavvenutaconsuccesso() As String
            Get
                Return ResourceManager.GetString("ELiminazioneavvenutaconsuccesso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Finitoperiododiprovadelprogramma() As String
            Get
                Return ResourceManager.GetString("Finitoperiododiprovadelprogramma", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GestionePedane() As String
            Get
                Return ResourceManager.GetString("GestionePedane", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Inserimentoavvenutoconsuccesso() As String
            Get
                Return ResourceManager.GetString("Inserimentoavvenutoconsuccesso", resourceCulture)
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

        Friend Shared ReadOnly Property mapiPointdll() As String
            Get
                Return ResourceManager.GetString("mapiPointdll", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Modifica() As String
            Get
                Return ResourceManager.GetString("Modifica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Modificaavvenutoconsuccesso() As String
            Get
                Return ResourceManager.GetString("Modificaavvenutoconsuccesso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Note() As String
            Get
                Return ResourceManager.GetString("Note", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NPointGGscadenza() As String
            Get
                Return ResourceManager.GetString("NPointGGscadenza", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Nuovo() As String
            Get
                Return ResourceManager.GetString("Nuovo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Pedana() As String
            Get
                Return ResourceManager.GetString("Pedana", resourceCulture)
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

        Friend Shared ReadOnly Property QuantitaData() As String
            Get
                Return ResourceManager.GetString("QuantitaData", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QuantitaRicevuta() As String
            Get
                Return ResourceManager.GetString("QuantitaRicevuta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Saldo() As String
            Get
                Return ResourceManager.GetString("Saldo", resourceCulture)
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

        Friend Shared ReadOnly Property StatusBarUno() As String
            Get
                Return ResourceManager.GetString("StatusBarUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Visualizzailsaldoperognipedanadelclienteselezionato() As String
            Get
                Return ResourceManager.GetString("Visualizzailsaldoperognipedanadelclienteselezionato", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property visualizzalalistadeiAnagraficheconlasommadellequantitadateericevute() As String
            Get
                Return ResourceManager.GetString("visualizzalalistadeiAnagraficheconlasommadellequantitadateericevute", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property visualizzalalistadeltipodipedane() As String
            Get
                Return ResourceManager.GetString("visualizzalalistadeltipodipedane", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property YmapiPointdll() As String
            Get
                Return ResourceManager.GetString("YmapiPointdll", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
