'''<summary>
'''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Class _FRM_Pedane
    
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend Sub New()
        MyBase.New
    End Sub
    
    '''<summary>
    '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
    '''</summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Pedane", GetType(_FRM_Pedane).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property
    
    '''<summary>
    '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
    '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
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
    
    Friend Shared ReadOnly Property AttenzioneInserireDescrizionePedana() As String
        Get
            Return ResourceManager.GetString("AttenzioneInserireDescrizionePedana", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Attenzioneinserirevalorenumericopergiacenza() As String
        Get
            Return ResourceManager.GetString("Attenzioneinserirevalorenumericopergiacenza", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property AttenzioneinserirevalorenumericoperPrezzo() As String
        Get
            Return ResourceManager.GetString("AttenzioneinserirevalorenumericoperPrezzo", resourceCulture)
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
    
    Friend Shared ReadOnly Property CodPedana() As String
        Get
            Return ResourceManager.GetString("CodPedana", resourceCulture)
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
    
    Friend Shared ReadOnly Property Giacenza() As String
        Get
            Return ResourceManager.GetString("Giacenza", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Giacenzainizialedellapedanadaquivienesottratosuccessivamenteperilcalco() As String
        Get
            Return ResourceManager.GetString("Giacenzainizialedellapedanadaquivienesottratosuccessivamenteperilcalco", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Inserimentoeffettuatoconsuccesso() As String
        Get
            Return ResourceManager.GetString("Inserimentoeffettuatoconsuccesso", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Lista() As String
        Get
            Return ResourceManager.GetString("Lista", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property lodellegiacenze() As String
        Get
            Return ResourceManager.GetString("lodellegiacenze", resourceCulture)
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
    
    Friend Shared ReadOnly Property ModificaeseguitaconSuccesso() As String
        Get
            Return ResourceManager.GetString("ModificaeseguitaconSuccesso", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property NotePedana() As String
        Get
            Return ResourceManager.GetString("NotePedana", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Nuovo() As String
        Get
            Return ResourceManager.GetString("Nuovo", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Pedane() As String
        Get
            Return ResourceManager.GetString("Pedane", resourceCulture)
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
    
    Friend Shared ReadOnly Property Stampa() As String
        Get
            Return ResourceManager.GetString("Stampa", resourceCulture)
        End Get
    End Property
End Class
