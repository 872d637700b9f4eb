Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class _FRM_Totali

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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Totali", GetType(_FRM_Totali).Assembly)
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

        Friend Shared ReadOnly Property Calcola() As String
            Get
                Return ResourceManager.GetString("Calcola", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Calcolairisultati() As String
            Get
                Return ResourceManager.GetString("Calcolairisultati", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Escedallaschermatadicalcolo() As String
            Get
                Return ResourceManager.GetString("Escedallaschermatadicalcolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Massimo() As String
            Get
                Return ResourceManager.GetString("Massimo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Media() As String
            Get
                Return ResourceManager.GetString("Media", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Minimo() As String
            Get
                Return ResourceManager.GetString("Minimo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Somma() As String
            Get
                Return ResourceManager.GetString("Somma", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StatusBarUno() As String
            Get
                Return ResourceManager.GetString("StatusBarUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Totali() As String
            Get
                Return ResourceManager.GetString("Totali", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
