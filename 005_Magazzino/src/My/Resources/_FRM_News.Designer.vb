Option Strict On
Option Explicit On


Namespace My.Resources

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Class _FRM_News
    
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend Sub New()
        MyBase.New
    End Sub
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_News", GetType(_FRM_News).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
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
    
    Friend Shared ReadOnly Property Attenzioneinserireiltitolodellanews() As String
        Get
            Return ResourceManager.GetString("Attenzioneinserireiltitolodellanews", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Cancella() As String
        Get
            Return ResourceManager.GetString("Cancella", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Data() As String
        Get
            Return ResourceManager.GetString("Data", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Datadellanews() As String
        Get
            Return ResourceManager.GetString("Datadellanews", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Eliminazioneavvenutaconsuccesso() As String
        Get
            Return ResourceManager.GetString("Eliminazioneavvenutaconsuccesso", resourceCulture)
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
    
    Friend Shared ReadOnly Property inserimentoavvenutoconsuccesso() As String
        Get
            Return ResourceManager.GetString("inserimentoavvenutoconsuccesso", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Lista() As String
        Get
            Return ResourceManager.GetString("Lista", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property MicrosoftSansSerif() As String
        Get
            Return ResourceManager.GetString("MicrosoftSansSerif", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Modifica() As String
        Get
            Return ResourceManager.GetString("Modifica", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Modificaavvenutaconsuccesso() As String
        Get
            Return ResourceManager.GetString("Modificaavvenutaconsuccesso", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property News() As String
        Get
            Return ResourceManager.GetString("News", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Nuovo() As String
        Get
            Return ResourceManager.GetString("Nuovo", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property PointPointPoint() As String
        Get
            Return ResourceManager.GetString("PointPointPoint", resourceCulture)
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
    
    Friend Shared ReadOnly Property testoDellanews() As String
        Get
            Return ResourceManager.GetString("testoDellanews", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Titolo() As String
        Get
            Return ResourceManager.GetString("Titolo", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property TitolodellaNewsdaSalvare() As String
        Get
            Return ResourceManager.GetString("TitolodellaNewsdaSalvare", resourceCulture)
        End Get
    End Property
End Class
End Namespace
