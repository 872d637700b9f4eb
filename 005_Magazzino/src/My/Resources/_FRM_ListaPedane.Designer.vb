Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_ListaPedane
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_ListaPedane", GetType(_FRM_ListaPedane).Assembly)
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
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property Annulla() As String
            Get
                Return ResourceManager.GetString("Annulla", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Escedallascermatadellalista() As String
            Get
                Return ResourceManager.GetString("Escedallascermatadellalista", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FDue() As String
            Get
                Return ResourceManager.GetString("FDue", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FQuattr() As String
            Get
                Return ResourceManager.GetString("FQuattr", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FUno() As String
            Get
                Return ResourceManager.GetString("FUno", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property help() As String
            Get
                Return ResourceManager.GetString("help", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Inserisceunanuovavoce() As String
            Get
                Return ResourceManager.GetString("Inserisceunanuovavoce", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property logPointtxt() As String
            Get
                Return ResourceManager.GetString("logPointtxt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MicrosoftSansSerif() As String
            Get
                Return ResourceManager.GetString("MicrosoftSansSerif", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Numerorecordinseriti() As String
            Get
                Return ResourceManager.GetString("Numerorecordinseriti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Nuovo() As String
            Get
                Return ResourceManager.GetString("Nuovo", resourceCulture)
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
        
        Friend Shared ReadOnly Property Stampa() As String
            Get
                Return ResourceManager.GetString("Stampa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Visualizzalaguidainlinea() As String
            Get
                Return ResourceManager.GetString("Visualizzalaguidainlinea", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
