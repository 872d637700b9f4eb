Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class _FRM_Forniture

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Forniture", GetType(_FRM_Forniture).Assembly)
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

        Friend Shared ReadOnly Property Annulla() As String
            Get
                Return ResourceManager.GetString("Annulla", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Articolo() As String
            Get
                Return ResourceManager.GetString("Articolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ArticoloFornito() As String
            Get
                Return ResourceManager.GetString("ArticoloFornito", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneArticolononInserito() As String
            Get
                Return ResourceManager.GetString("AttenzioneArticolononInserito", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneFornitorenonInserito() As String
            Get
                Return ResourceManager.GetString("AttenzioneFornitorenonInserito", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneInserireValoreNumerico() As String
            Get
                Return ResourceManager.GetString("AttenzioneInserireValoreNumerico", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fornitore() As String
            Get
                Return ResourceManager.GetString("Fornitore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fornitoreconcuisihalafornituradellarticolo() As String
            Get
                Return ResourceManager.GetString("Fornitoreconcuisihalafornituradellarticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FornituraeliminataCorrettamente() As String
            Get
                Return ResourceManager.GetString("FornituraeliminataCorrettamente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FOrniturainseritaCorrettamente() As String
            Get
                Return ResourceManager.GetString("FOrniturainseritaCorrettamente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FornituraModificataCorrettamente() As String
            Get
                Return ResourceManager.GetString("FornituraModificataCorrettamente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Forniture() As String
            Get
                Return ResourceManager.GetString("Forniture", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IVA() As String
            Get
                Return ResourceManager.GetString("IVA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Lista() As String
            Get
                Return ResourceManager.GetString("Lista", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Magazzino() As String
            Get
                Return ResourceManager.GetString("Magazzino", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Modifica() As String
            Get
                Return ResourceManager.GetString("Modifica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NoteFornitura() As String
            Get
                Return ResourceManager.GetString("NoteFornitura", resourceCulture)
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

        Friend Shared ReadOnly Property Prezzo() As String
            Get
                Return ResourceManager.GetString("Prezzo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Salva() As String
            Get
                Return ResourceManager.GetString("Salva", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Sconto() As String
            Get
                Return ResourceManager.GetString("Sconto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Stampa() As String
            Get
                Return ResourceManager.GetString("Stampa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Totale() As String
            Get
                Return ResourceManager.GetString("Totale", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
