' Serves a separate string table through shared read-only properties, each of which asks one
' cached ResourceManager for a fixed key in the class's chosen culture. The manager and the
' culture live in shared fields owned by this class alone, so changing Culture here leaves the
' other string classes untouched. A read needs no preparation, because the first access to any
' property builds the manager on demand.
Option Strict On
Option Explicit On


Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_OrdiniWeb
        
        ''' <summary>
        ''' Set once, on the first call to the ResourceManager getter, and not replaced afterwards.
        ''' </summary>
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        ''' <summary>
        ''' Stays Nothing unless Culture is set, which lets the ResourceManager fall back to the
        ''' reading thread's CurrentUICulture on every lookup.
        ''' </summary>
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                ' Object.ReferenceEquals compares references directly, so the test ignores any
                ' equality overload and is true only while the field is still unset.
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    ' Looks for an embedded resource named after this literal base name. Renaming
                    ' the resource without changing this string makes lookups fail with
                    ' MissingManifestResourceException.
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_OrdiniWeb", GetType(_FRM_OrdiniWeb).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                ' Affects only lookups made after the assignment, because each property calls
                ' GetString again rather than storing the string it got.
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property Attenzioneinseriredatavalidaperfinericerca() As String
            Get
                ' The key must match the entry name exactly. GetString compares keys
                ' case-sensitively unless IgnoreCase is set on the manager.
                Return ResourceManager.GetString("Attenzioneinseriredatavalidaperfinericerca", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzioneinseriredatavalidaperinizioricerca() As String
            Get
                Return ResourceManager.GetString("Attenzioneinseriredatavalidaperinizioricerca", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzionenonEstatoselezionatonessunordinedaCancellare() As String
            Get
                Return ResourceManager.GetString("AttenzionenonEstatoselezionatonessunordinedaCancellare", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzionenonEstatoselezionatonessunordinedascaricare() As String
            Get
                Return ResourceManager.GetString("AttenzionenonEstatoselezionatonessunordinedascaricare", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cancellareleordinazioniselezionate() As String
            Get
                Return ResourceManager.GetString("Cancellareleordinazioniselezionate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cancellazione() As String
            Get
                Return ResourceManager.GetString("Cancellazione", resourceCulture)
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
        
        Friend Shared ReadOnly Property Ricezioneordini() As String
            Get
                Return ResourceManager.GetString("Ricezioneordini", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Scarica() As String
            Get
                Return ResourceManager.GetString("Scarica", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Scaricareleordinazioniselezionate() As String
            Get
                ' As with every property here, a key missing from all cultures yields Nothing
                ' rather than an exception, so callers that display the text must expect a
                ' possible Nothing.
                Return ResourceManager.GetString("Scaricareleordinazioniselezionate", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
