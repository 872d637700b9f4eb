Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")> _
    Friend Class _FRM_Eccedenzapeso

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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Eccedenzapeso", GetType(_FRM_Eccedenzapeso).Assembly)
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

        Friend Shared ReadOnly Property Aggiorna() As String
            Get
                Return ResourceManager.GetString("Aggiorna", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Aggiornamentoeffettuatoconsuccesso() As String
            Get
                Return ResourceManager.GetString("Aggiornamentoeffettuatoconsuccesso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cancellazioneeffettuataconsuccesso() As String
            Get
                Return ResourceManager.GetString("Cancellazioneeffettuataconsuccesso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Corriere() As String
            Get
                Return ResourceManager.GetString("Corriere", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CorriereZonadiRiferimento() As String
            Get
                Return ResourceManager.GetString("CorriereZonadiRiferimento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EccedenzaPeso() As String
            Get
                Return ResourceManager.GetString("EccedenzaPeso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EccedenzaPesoVolume() As String
            Get
                Return ResourceManager.GetString("EccedenzaPesoVolume", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Importo() As String
            Get
                Return ResourceManager.GetString("Importo", resourceCulture)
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

        Friend Shared ReadOnly Property PesoDue() As String
            Get
                Return ResourceManager.GetString("PesoDue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PesoUno() As String
            Get
                Return ResourceManager.GetString("PesoUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ScaglionidiPesoVolume() As String
            Get
                Return ResourceManager.GetString("ScaglionidiPesoVolume", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Zona() As String
            Get
                Return ResourceManager.GetString("Zona", resourceCulture)
            End Get
        End Property
    End Class

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class _FRM_ListiniCorrieri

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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_ListiniCorrieri", GetType(_FRM_ListiniCorrieri).Assembly)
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

        Friend Shared ReadOnly Property A() As String
            Get
                Return ResourceManager.GetString("A", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Aggiorna() As String
            Get
                Return ResourceManager.GetString("Aggiorna", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Aggiornamentoeffettuatoconsuccesso() As String
            Get
                Return ResourceManager.GetString("Aggiornamentoeffettuatoconsuccesso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cancellazioneeffettuataconsuccesso() As String
            Get
                Return ResourceManager.GetString("Cancellazioneeffettuataconsuccesso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Corriere() As String
            Get
                Return ResourceManager.GetString("Corriere", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CorriereZonadiRiferimento() As String
            Get
                Return ResourceManager.GetString("CorriereZonadiRiferimento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Da() As String
            Get
                Return ResourceManager.GetString("Da", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Importo() As String
            Get
                Return ResourceManager.GetString("Importo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Lista() As String
            Get
                Return ResourceManager.GetString("Lista", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ListiniCorrieri() As String
            Get
                Return ResourceManager.GetString("ListiniCorrieri", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PesoTraspDue() As String
            Get
                Return ResourceManager.GetString("PesoTraspDue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PesoTraspPoint() As String
            Get
                Return ResourceManager.GetString("PesoTraspPoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ScaglionidiPesoVolume() As String
            Get
                Return ResourceManager.GetString("ScaglionidiPesoVolume", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Zona() As String
            Get
                Return ResourceManager.GetString("Zona", resourceCulture)
            End Get
        End Property
    End Class

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class _FRM_Nazioni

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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Nazioni", GetType(_FRM_Nazioni).Assembly)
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

        Friend Shared ReadOnly Property Nazioni() As String
            Get
                Return ResourceManager.GetString("Nazioni", resourceCulture)
            End Get
        End Property
    End Class

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class _FRM_NazioniCorrieri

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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_NazioniCorrieri", GetType(_FRM_NazioniCorrieri).Assembly)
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

        Friend Shared ReadOnly Property Aggiorna() As String
            Get
                Return ResourceManager.GetString("Aggiorna", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzioneselezionareunanazioneperinserireuncorriere() As String
            Get
                Return ResourceManager.GetString("Attenzioneselezionareunanazioneperinserireuncorriere", resourceCulture)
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

        Friend Shared ReadOnly Property Codice() As String
            Get
                Return ResourceManager.GetString("Codice", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Corriere() As String
            Get
                Return ResourceManager.GetString("Corriere", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Ins() As String
            Get
                Return ResourceManager.GetString("Ins", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Lista() As String
            Get
                Return ResourceManager.GetString("Lista", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ListaCorrieriAssociatiallaNazione() As String
            Get
                Return ResourceManager.GetString("ListaCorrieriAssociatiallaNazione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Nazione() As String
            Get
                Return ResourceManager.GetString("Nazione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NazioniCorrieri() As String
            Get
                Return ResourceManager.GetString("NazioniCorrieri", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property
    End Class

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class _FRM_PagamentiNazioniCorrieri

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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_PagamentiNazioniCorrieri", GetType(_FRM_PagamentiNazioniCorrieri).Assembly)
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

        Friend Shared ReadOnly Property Aggiorna() As String
            Get
                Return ResourceManager.GetString("Aggiorna", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Aggiornamentoeffettuatoconsuccesso() As String
            Get
                Return ResourceManager.GetString("Aggiornamentoeffettuatoconsuccesso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ArticoloSpedizione() As String
            Get
                Return ResourceManager.GetString("ArticoloSpedizione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cancellazioneeffettuataconsuccesso() As String
            Get
                Return ResourceManager.GetString("Cancellazioneeffettuataconsuccesso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Corriere() As String
            Get
                Return ResourceManager.GetString("Corriere", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CorriereNazionediRiferimento() As String
            Get
                Return ResourceManager.GetString("CorriereNazionediRiferimento", resourceCulture)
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

        Friend Shared ReadOnly Property Nazione() As String
            Get
                Return ResourceManager.GetString("Nazione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Nuovo() As String
            Get
                Return ResourceManager.GetString("Nuovo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PagamentiNazioniCorrieri() As String
            Get
                Return ResourceManager.GetString("PagamentiNazioniCorrieri", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Pagamento() As String
            Get
                Return ResourceManager.GetString("Pagamento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PagamentoeArticoloSpedizione() As String
            Get
                Return ResourceManager.GetString("PagamentoeArticoloSpedizione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Porto() As String
            Get
                Return ResourceManager.GetString("Porto", resourceCulture)
            End Get
        End Property
    End Class

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")> _
    Friend Class _FRM_SpesePagamentoCorrieri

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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_SpesePagamentoCorrieri", GetType(_FRM_SpesePagamentoCorrieri).Assembly)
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

        Friend Shared ReadOnly Property Aggiorna() As String
            Get
                Return ResourceManager.GetString("Aggiorna", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Aggiornamentoeffettuatoconsuccesso() As String
            Get
                Return ResourceManager.GetString("Aggiornamentoeffettuatoconsuccesso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BaseDiCalcolo() As String
            Get
                Return ResourceManager.GetString("BaseDiCalcolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cancellazioneeffettuataconsuccesso() As String
            Get
                Return ResourceManager.GetString("Cancellazioneeffettuataconsuccesso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Corriere() As String
            Get
                Return ResourceManager.GetString("Corriere", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CorriereZonadiRiferimento() As String
            Get
                Return ResourceManager.GetString("CorriereZonadiRiferimento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Eccedenza() As String
            Get
                Return ResourceManager.GetString("Eccedenza", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Importo() As String
            Get
                Return ResourceManager.GetString("Importo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ImportoLimite() As String
            Get
                Return ResourceManager.GetString("ImportoLimite", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Lista() As String
            Get
                Return ResourceManager.GetString("Lista", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Pagamento() As String
            Get
                Return ResourceManager.GetString("Pagamento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Spesa() As String
            Get
                Return ResourceManager.GetString("Spesa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SpesaFissa() As String
            Get
                Return ResourceManager.GetString("SpesaFissa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SpesePagamentoCorrieri() As String
            Get
                Return ResourceManager.GetString("SpesePagamentoCorrieri", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
