Namespace My.Resources
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_ListaVenditaPedane
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_ListaVenditaPedane", GetType(_FRM_ListaVenditaPedane).Assembly)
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
        
        Friend Shared ReadOnly Property Cerca() As String
            Get
                Return ResourceManager.GetString("Cerca", resourceCulture)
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
        
        Friend Shared ReadOnly Property Dataincuicominciarelaricercaseomessapartedalladatadelprimodocumento() As String
            Get
                Return ResourceManager.GetString("Dataincuicominciarelaricercaseomessapartedalladatadelprimodocumento", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Dataincuiconcluderelaricercaseomessoriporteraladatadellultimodocum() As String
            Get
                Return ResourceManager.GetString("Dataincuiconcluderelaricercaseomessoriporteraladatadellultimodocum", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ento() As String
            Get
                Return ResourceManager.GetString("ento", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FRM_Lista() As String
            Get
                Return ResourceManager.GetString("FRM_Lista", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Immettereilclientepervisualizzateidocumentirelativi() As String
            Get
                Return ResourceManager.GetString("Immettereilclientepervisualizzateidocumentirelativi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Pedana() As String
            Get
                Return ResourceManager.GetString("Pedana", resourceCulture)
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
        
        Friend Shared ReadOnly Property Trasportatore() As String
            Get
                Return ResourceManager.GetString("Trasportatore", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
