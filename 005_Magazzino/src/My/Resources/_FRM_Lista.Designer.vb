Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_Lista
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Lista", GetType(_FRM_Lista).Assembly)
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
        
        Friend Shared ReadOnly Property AnagraficheInseriti() As String
            Get
                Return ResourceManager.GetString("AnagraficheInseriti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Annulla() As String
            Get
                Return ResourceManager.GetString("Annulla", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property digitarelinizialedella() As String
            Get
                Return ResourceManager.GetString("digitarelinizialedella", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Filtra() As String
            Get
                Return ResourceManager.GetString("Filtra", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Informazioni() As String
            Get
                Return ResourceManager.GetString("Informazioni", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Maggioredi() As String
            Get
                Return ResourceManager.GetString("Maggioredi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MicrosoftSansSerif() As String
            Get
                Return ResourceManager.GetString("MicrosoftSansSerif", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Minoredi() As String
            Get
                Return ResourceManager.GetString("Minoredi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property per() As String
            Get
                Return ResourceManager.GetString("per", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RecordInseriti() As String
            Get
                Return ResourceManager.GetString("RecordInseriti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Ricercaper() As String
            Get
                Return ResourceManager.GetString("Ricercaper", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RicercaPerDescrizione() As String
            Get
                Return ResourceManager.GetString("RicercaPerDescrizione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Seleziona() As String
            Get
                Return ResourceManager.GetString("Seleziona", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Selezionarelacolonnasucuieffettuarelaricercae() As String
            Get
                Return ResourceManager.GetString("Selezionarelacolonnasucuieffettuarelaricercae", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Stampa() As String
            Get
                Return ResourceManager.GetString("Stampa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property StatusBarPanelUno() As String
            Get
                Return ResourceManager.GetString("StatusBarPanelUno", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Tastodestroperopzioni() As String
            Get
                Return ResourceManager.GetString("Tastodestroperopzioni", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Tastosinistroperselezionare() As String
            Get
                Return ResourceManager.GetString("Tastosinistroperselezionare", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Tra() As String
            Get
                Return ResourceManager.GetString("Tra", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Ugualea() As String
            Get
                Return ResourceManager.GetString("Ugualea", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
