Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_ImpostazioniFattura
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_ImpostazioniFattura", GetType(_FRM_ImpostazioniFattura).Assembly)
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
        
        Friend Shared ReadOnly Property AttenzioneilprogressivoperstamparimarrainvariatosesicambiailTipodis() As String
            Get
                Return ResourceManager.GetString("AttenzioneilprogressivoperstamparimarrainvariatosesicambiailTipodis", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property attenzioneinserirevalorenumericoperProgressivo() As String
            Get
                Return ResourceManager.GetString("attenzioneinserirevalorenumericoperProgressivo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Imposta() As String
            Get
                Return ResourceManager.GetString("Imposta", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ImpostaProgressivoPerquestastampa() As String
            Get
                Return ResourceManager.GetString("ImpostaProgressivoPerquestastampa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ImpostazioniFattura() As String
            Get
                Return ResourceManager.GetString("ImpostazioniFattura", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Magazzinoperloscarico() As String
            Get
                Return ResourceManager.GetString("Magazzinoperloscarico", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property StatusBarUno() As String
            Get
                Return ResourceManager.GetString("StatusBarUno", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
