Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _CLS_CaricoRighe
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._CLS_CaricoRighe", GetType(_CLS_CaricoRighe).Assembly)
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
        
        Friend Shared ReadOnly Property CodDocumento() As String
            Get
                Return ResourceManager.GetString("CodDocumento", resourceCulture)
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
        
        Friend Shared ReadOnly Property Fornitore() As String
            Get
                Return ResourceManager.GetString("Fornitore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Imponibile() As String
            Get
                Return ResourceManager.GetString("Imponibile", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ListaArticoli() As String
            Get
                Return ResourceManager.GetString("ListaArticoli", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Magazzino() As String
            Get
                Return ResourceManager.GetString("Magazzino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NumPointDocPoint() As String
            Get
                Return ResourceManager.GetString("NumPointDocPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Pagato() As String
            Get
                Return ResourceManager.GetString("Pagato", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TipoDocumento() As String
            Get
                Return ResourceManager.GetString("TipoDocumento", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Totale() As String
            Get
                Return ResourceManager.GetString("Totale", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TOTPointIva() As String
            Get
                Return ResourceManager.GetString("TOTPointIva", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
