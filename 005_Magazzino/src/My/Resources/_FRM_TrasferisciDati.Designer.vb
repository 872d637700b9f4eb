Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")> _
    Friend Class _FRM_TrasferisciDati

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_TrasferisciDati", GetType(_FRM_TrasferisciDati).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set(ByVal value As Global.System.Globalization.CultureInfo)
                resourceCulture = value
            End Set
        End Property

        Friend Shared ReadOnly Property Anagrafiche() As String
            Get
                Return ResourceManager.GetString("Anagrafiche", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Articoli() As String
            Get
                Return ResourceManager.GetString("Articoli", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Banche() As String
            Get
                Return ResourceManager.GetString("Banche", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Categoria_Merceologica() As String
            Get
                Return ResourceManager.GetString("Categoria_Merceologica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Giacenze() As String
            Get
                Return ResourceManager.GetString("Giacenze", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Magazzino() As String
            Get
                Return ResourceManager.GetString("Magazzino", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property mdbfilesPointaccdbPointaccdb() As String
            Get
                Return ResourceManager.GetString("mdbfilesPointaccdbPointaccdb", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ModalitaPagamento() As String
            Get
                Return ResourceManager.GetString("ModalitaPagamento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RigheDocumento() As String
            Get
                Return ResourceManager.GetString("RigheDocumento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property sconti_E_Promozioni() As String
            Get
                Return ResourceManager.GetString("sconti_E_Promozioni", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SottoCategoria_Merc() As String
            Get
                Return ResourceManager.GetString("SottoCategoria_Merc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Stampa() As String
            Get
                Return ResourceManager.GetString("Stampa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Trasferimentodaticompletata() As String
            Get
                Return ResourceManager.GetString("Trasferimentodaticompletata", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Trasferisci() As String
            Get
                Return ResourceManager.GetString("Trasferisci", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
