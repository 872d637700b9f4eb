Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_Sondaggi
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Sondaggi", GetType(_FRM_Sondaggi).Assembly)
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
        
        Friend Shared ReadOnly Property Annulla() As String
            Get
                Return ResourceManager.GetString("Annulla", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzioneinserireiltitolodelsondaggio() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserireiltitolodelsondaggio", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzioneinserireladatadelsondaggio() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserireladatadelsondaggio", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzioneinserireunvaloredatavalido() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserireunvaloredatavalido", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzionesalvareprimadiinserireleopzioni() As String
            Get
                Return ResourceManager.GetString("Attenzionesalvareprimadiinserireleopzioni", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CancellazioneeseguitaconSuccesso() As String
            Get
                Return ResourceManager.GetString("CancellazioneeseguitaconSuccesso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property COL_DescOpzione() As String
            Get
                Return ResourceManager.GetString("COL_DescOpzione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property COL_Voti() As String
            Get
                Return ResourceManager.GetString("COL_Voti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Errorenellaconnessionealserver() As String
            Get
                Return ResourceManager.GetString("Errorenellaconnessionealserver", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Lista() As String
            Get
                Return ResourceManager.GetString("Lista", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Nuovo() As String
            Get
                Return ResourceManager.GetString("Nuovo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Salva() As String
            Get
                Return ResourceManager.GetString("Salva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Salvataggioeffettuatoconsuccesso() As String
            Get
                Return ResourceManager.GetString("Salvataggioeffettuatoconsuccesso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Seisicurodicancellareilsondaggio() As String
            Get
                Return ResourceManager.GetString("Seisicurodicancellareilsondaggio", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Sondaggio() As String
            Get
                Return ResourceManager.GetString("Sondaggio", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
