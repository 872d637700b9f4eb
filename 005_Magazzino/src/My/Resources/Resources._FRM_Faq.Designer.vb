Namespace My.Resources

    '''<summary>
    '''  Classe di risorse fortemente tipizzata, per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")>  _
    Friend Class _FRM_Faq

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Faq", GetType(_FRM_Faq).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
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

        Friend Shared ReadOnly Property CancellazioneeseguitaconSuccesso() As String
            Get
                Return ResourceManager.GetString("CancellazioneeseguitaconSuccesso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Domanda() As String
            Get
                Return ResourceManager.GetString("Domanda", resourceCulture)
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

        Friend Shared ReadOnly Property Lista() As String
            Get
                Return ResourceManager.GetString("Lista", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Nuovo() As String
            Get
                Return ResourceManager.GetString("Nuovo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Risposta() As String
            Get
                Return ResourceManager.GetString("Risposta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Salva() As String
            Get
                Return ResourceManager.GetString("Salva", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Salvataggioeffettuatoconsuccesso() As String
            Get
                Return ResourceManager.GetString("Salvataggioeffettuatoconsuccesso", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
