Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _CompattaDatabase
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._CompattaDatabase", GetType(_CompattaDatabase).Assembly)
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
        
        Friend Shared ReadOnly Property avvia() As String
            Get
                Return ResourceManager.GetString("avvia", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property C() As String
            Get
                Return ResourceManager.GetString("C", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CompattaDatabase() As String
            Get
                Return ResourceManager.GetString("CompattaDatabase", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CompattazionedeldatabaseterminataconsuccessoPoint() As String
            Get
                Return ResourceManager.GetString("CompattazionedeldatabaseterminataconsuccessoPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DatabasedaCompattare() As String
            Get
                Return ResourceManager.GetString("DatabasedaCompattare", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DirectoryFileTemporaneo() As String
            Get
                Return ResourceManager.GetString("DirectoryFileTemporaneo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Erroreduranteiltentativodicompattazionedeldatabase() As String
            Get
                Return ResourceManager.GetString("Erroreduranteiltentativodicompattazionedeldatabase", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property esc() As String
            Get
                Return ResourceManager.GetString("esc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FilediDatabasePointaccdbPointaccdb() As String
            Get
                Return ResourceManager.GetString("FilediDatabasePointaccdbPointaccdb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property logPointtxt() As String
            Get
                Return ResourceManager.GetString("logPointtxt", resourceCulture)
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
        
        Friend Shared ReadOnly Property StatusBarUno() As String
            Get
                Return ResourceManager.GetString("StatusBarUno", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TempPointaccdb() As String
            Get
                Return ResourceManager.GetString("TempPointaccdb", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
