Namespace My.Resources
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")>  _
    Friend Class _FRM_Magazzino
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Magazzino", GetType(_FRM_Magazzino).Assembly)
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
        
        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodMagazzino() As String
            Get
                Return ResourceManager.GetString("CodMagazzino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Descrizione() As String
            Get
                Return ResourceManager.GetString("Descrizione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Indirizzo() As String
            Get
                Return ResourceManager.GetString("Indirizzo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Lista() As String
            Get
                Return ResourceManager.GetString("Lista", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Localita() As String
            Get
                Return ResourceManager.GetString("Localita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property logPointtxt() As String
            Get
                Return ResourceManager.GetString("logPointtxt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Magazzino() As String
            Get
                Return ResourceManager.GetString("Magazzino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Magazzinoeliminatocorrettamente() As String
            Get
                Return ResourceManager.GetString("Magazzinoeliminatocorrettamente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MagazzinoInseritocorrettamente() As String
            Get
                Return ResourceManager.GetString("MagazzinoInseritocorrettamente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Modifica() As String
            Get
                Return ResourceManager.GetString("Modifica", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ModificaeseguitaCorrettamente() As String
            Get
                Return ResourceManager.GetString("ModificaeseguitaCorrettamente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NoteMagazzino() As String
            Get
                Return ResourceManager.GetString("NoteMagazzino", resourceCulture)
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
        
        Friend Shared ReadOnly Property Telefono() As String
            Get
                Return ResourceManager.GetString("Telefono", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
