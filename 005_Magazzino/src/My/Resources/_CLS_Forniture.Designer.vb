Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _CLS_Forniture
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._CLS_Forniture", GetType(_CLS_Forniture).Assembly)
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
        
        Friend Shared ReadOnly Property Articolo() As String
            Get
                Return ResourceManager.GetString("Articolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodFOrnitura() As String
            Get
                Return ResourceManager.GetString("CodFOrnitura", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Codice() As String
            Get
                Return ResourceManager.GetString("Codice", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Codicearticolo() As String
            Get
                Return ResourceManager.GetString("Codicearticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodiceFornitore() As String
            Get
                Return ResourceManager.GetString("CodiceFornitore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Fornitore() As String
            Get
                Return ResourceManager.GetString("Fornitore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Iva() As String
            Get
                Return ResourceManager.GetString("Iva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ListaFornitoriAggiuntivi() As String
            Get
                Return ResourceManager.GetString("ListaFornitoriAggiuntivi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Magazzino() As String
            Get
                Return ResourceManager.GetString("Magazzino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Prezzo() As String
            Get
                Return ResourceManager.GetString("Prezzo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RCodArticolo() As String
            Get
                Return ResourceManager.GetString("RCodArticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Totale() As String
            Get
                Return ResourceManager.GetString("Totale", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
