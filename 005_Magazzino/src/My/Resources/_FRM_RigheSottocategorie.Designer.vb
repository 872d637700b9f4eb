Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_RigheSottocategorie
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_RigheSottocategorie", GetType(_FRM_RigheSottocategorie).Assembly)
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
        
        Friend Shared ReadOnly Property Aggiorna() As String
            Get
                Return ResourceManager.GetString("Aggiorna", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzioneinserirealmentounaraggruppamento() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserirealmentounaraggruppamento", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzionesalvarelerigheaggiungerelacategoria() As String
            Get
                Return ResourceManager.GetString("Attenzionesalvarelerigheaggiungerelacategoria", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AttenzioneselezionarelaCategoria() As String
            Get
                Return ResourceManager.GetString("AttenzioneselezionarelaCategoria", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Canc() As String
            Get
                Return ResourceManager.GetString("Canc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Categoria() As String
            Get
                Return ResourceManager.GetString("Categoria", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Codice() As String
            Get
                Return ResourceManager.GetString("Codice", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ConsentediaggiungereunRaggruppamentoaquestacategoriairaggruppamentievi() As String
            Get
                Return ResourceManager.GetString("ConsentediaggiungereunRaggruppamentoaquestacategoriairaggruppamentievi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescrizionedellaCategoria() As String
            Get
                Return ResourceManager.GetString("DescrizionedellaCategoria", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ElencoRaggruppamentidellaCategoria() As String
            Get
                Return ResourceManager.GetString("ElencoRaggruppamentidellaCategoria", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Eseguirelinserimentoautomaticodellecombinazionicategorieeraggruppamenti() As String
            Get
                Return ResourceManager.GetString("Eseguirelinserimentoautomaticodellecombinazionicategorieeraggruppamenti", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Ins() As String
            Get
                Return ResourceManager.GetString("Ins", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Inserimentoeffettuato() As String
            Get
                Return ResourceManager.GetString("Inserimentoeffettuato", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Lista() As String
            Get
                Return ResourceManager.GetString("Lista", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ListaCategorieconraggruppamentiassegnati() As String
            Get
                Return ResourceManager.GetString("ListaCategorieconraggruppamentiassegnati", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ListaCategorienonancoraassegnate() As String
            Get
                Return ResourceManager.GetString("ListaCategorienonancoraassegnate", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ListadeiraggruppamentiinerentiaquestaCategoria() As String
            Get
                Return ResourceManager.GetString("ListadeiraggruppamentiinerentiaquestaCategoria", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MicrosoftSansSerif() As String
            Get
                Return ResourceManager.GetString("MicrosoftSansSerif", resourceCulture)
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
        
        Friend Shared ReadOnly Property RigheRaggruppamento() As String
            Get
                Return ResourceManager.GetString("RigheRaggruppamento", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RimuoveilRaggruppamentoselezionato() As String
            Get
                Return ResourceManager.GetString("RimuoveilRaggruppamentoselezionato", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SottoCategoria() As String
            Get
                Return ResourceManager.GetString("SottoCategoria", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Wizard() As String
            Get
                Return ResourceManager.GetString("Wizard", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
