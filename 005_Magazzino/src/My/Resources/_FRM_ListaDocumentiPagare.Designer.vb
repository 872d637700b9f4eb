Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_ListaDocumentiPagare
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_ListaDocumentiPagare", GetType(_FRM_ListaDocumentiPagare).Assembly)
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
        
        Friend Shared ReadOnly Property AData() As String
            Get
                Return ResourceManager.GetString("AData", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzionedatanonvalida() As String
            Get
                Return ResourceManager.GetString("Attenzionedatanonvalida", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Carico() As String
            Get
                Return ResourceManager.GetString("Carico", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cerca() As String
            Get
                Return ResourceManager.GetString("Cerca", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cliente() As String
            Get
                Return ResourceManager.GetString("Cliente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodAnagrafica() As String
            Get
                Return ResourceManager.GetString("CodAnagrafica", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DaData() As String
            Get
                Return ResourceManager.GetString("DaData", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ddt() As String
            Get
                Return ResourceManager.GetString("ddt", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Fattura() As String
            Get
                Return ResourceManager.GetString("Fattura", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FatturaAcquisto() As String
            Get
                Return ResourceManager.GetString("FatturaAcquisto", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Fornitore() As String
            Get
                Return ResourceManager.GetString("Fornitore", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ListaCheckvb() As String
            Get
                Return ResourceManager.GetString("ListaCheckvb", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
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
        
        Friend Shared ReadOnly Property Salva() As String
            Get
                Return ResourceManager.GetString("Salva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Salvataggioeseguitoconsuccesso() As String
            Get
                Return ResourceManager.GetString("Salvataggioeseguitoconsuccesso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Scarico() As String
            Get
                Return ResourceManager.GetString("Scarico", resourceCulture)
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
        
        Friend Shared ReadOnly Property TipoStampe() As String
            Get
                Return ResourceManager.GetString("TipoStampe", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
