Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_Stampe
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Stampe", GetType(_FRM_Stampe).Assembly)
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
        
        Friend Shared ReadOnly Property AData() As String
            Get
                Return ResourceManager.GetString("AData", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Anno() As String
            Get
                Return ResourceManager.GetString("Anno", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Articolo() As String
            Get
                Return ResourceManager.GetString("Articolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cliente() As String
            Get
                Return ResourceManager.GetString("Cliente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DaData() As String
            Get
                Return ResourceManager.GetString("DaData", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Data() As String
            Get
                Return ResourceManager.GetString("Data", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Dataincuicominciarelaricercaseomessapartedalladatadelprimodocumento() As String
            Get
                Return ResourceManager.GetString("Dataincuicominciarelaricercaseomessapartedalladatadelprimodocumento", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Dataincuiconcluderelaricercaseomessoriporteraladatadellultimodocum() As String
            Get
                Return ResourceManager.GetString("Dataincuiconcluderelaricercaseomessoriporteraladatadellultimodocum", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DPointdPointT() As String
            Get
                Return ResourceManager.GetString("DPointdPointT", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Fattura() As String
            Get
                Return ResourceManager.GetString("Fattura", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Fornitore() As String
            Get
                Return ResourceManager.GetString("Fornitore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Giorno() As String
            Get
                Return ResourceManager.GetString("Giorno", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Immettereilclientepervisualizzateidocumentirelativi() As String
            Get
                Return ResourceManager.GetString("Immettereilclientepervisualizzateidocumentirelativi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IntervalloData() As String
            Get
                Return ResourceManager.GetString("IntervalloData", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property logPointtxt() As String
            Get
                Return ResourceManager.GetString("logPointtxt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Mese() As String
            Get
                Return ResourceManager.GetString("Mese", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MovimentodaRicercare() As String
            Get
                Return ResourceManager.GetString("MovimentodaRicercare", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Preventivo() As String
            Get
                Return ResourceManager.GetString("Preventivo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Prova() As String
            Get
                Return ResourceManager.GetString("Prova", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProvaResa() As String
            Get
                Return ResourceManager.GetString("ProvaResa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProvaVenduta() As String
            Get
                Return ResourceManager.GetString("ProvaVenduta", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RaggruppaRicercaper() As String
            Get
                Return ResourceManager.GetString("RaggruppaRicercaper", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Reso() As String
            Get
                Return ResourceManager.GetString("Reso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ResoCompensato() As String
            Get
                Return ResourceManager.GetString("ResoCompensato", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RiepilogoForniture() As String
            Get
                Return ResourceManager.GetString("RiepilogoForniture", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RiepilogoGiornaliero() As String
            Get
                Return ResourceManager.GetString("RiepilogoGiornaliero", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RiepilogoGiornalieroCrediti() As String
            Get
                Return ResourceManager.GetString("RiepilogoGiornalieroCrediti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RiepilogoOrdiniAnagrafiche() As String
            Get
                Return ResourceManager.GetString("RiepilogoOrdiniAnagrafiche", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RiepilogoVenditaProdottiStampe() As String
            Get
                Return ResourceManager.GetString("RiepilogoVenditaProdottiStampe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RiepilogoVenditaProdottiVenditaDiretta() As String
            Get
                Return ResourceManager.GetString("RiepilogoVenditaProdottiVenditaDiretta", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Scarico() As String
            Get
                Return ResourceManager.GetString("Scarico", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Stampa() As String
            Get
                Return ResourceManager.GetString("Stampa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Stampagrafico() As String
            Get
                Return ResourceManager.GetString("Stampagrafico", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Stampe() As String
            Get
                Return ResourceManager.GetString("Stampe", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property StatusBarUno() As String
            Get
                Return ResourceManager.GetString("StatusBarUno", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TipoStampa() As String
            Get
                Return ResourceManager.GetString("TipoStampa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Trimestre() As String
            Get
                Return ResourceManager.GetString("Trimestre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property visualizzalalistadistampedisponibili() As String
            Get
                Return ResourceManager.GetString("visualizzalalistadistampedisponibili", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
