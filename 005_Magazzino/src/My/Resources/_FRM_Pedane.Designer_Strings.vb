' Wraps another embedded string table in shared read-only properties, so form code reads each
' entry by property name. A single ResourceManager, built on first use and kept in a shared field,
' answers every property, and each call passes the class-wide culture field, which is Nothing
' until Culture is assigned. The explicit Object base and the named setter parameter behave
' exactly like the shorter forms in the neighbouring classes.
Option Strict On
Option Explicit On


Namespace My.Resources

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "2.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Class _FRM_Pedane
Inherits System.Object

    ''' <summary>
    ''' Owned by this class alone. Other string classes keep their own managers even where keys
    ''' coincide, such as Nuovo or Salva, so each key is read from this class's own table.
    ''' </summary>
    Private Shared resourceMan As Global.System.Resources.ResourceManager

    ''' <summary>
    ''' Shared by every property below. Nothing here means the current thread's CurrentUICulture
    ''' decides which satellite resources are consulted.
    ''' </summary>
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo

    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend Sub New()
        ' Only the base Object constructor runs. Nothing reads instance state, so an instance
        ' gives no access beyond the shared members.
        MyBase.New()
    End Sub

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            ' Guards the one-time creation; after the first pass the branch is skipped and the
            ' stored manager is returned.
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The literal base name, not the class's namespace, decides which embedded table
                ' is read. The resource must therefore be embedded under exactly this name in the
                ' assembly that holds this type.
                Dim temp As System.Resources.ResourceManager = New System.Resources.ResourceManager("Magazzino._FRM_Pedane", GetType(_FRM_Pedane).Assembly)
                resourceMan = temp
            End If
            Return resourceMan
        End Get
    End Property

    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
        Get
            Return resourceCulture
        End Get
        Set(ByVal value As Global.System.Globalization.CultureInfo)
            ' Any assignment, including Nothing, takes effect on the next property read. Because
            ' the field is shared, it applies to every caller.
            resourceCulture = value
        End Set
    End Property

    Friend Shared ReadOnly Property Nuovo() As String
        Get
            ' Each read performs a fresh lookup. For example, with Culture unset and a thread UI
            ' culture of de-DE, the manager tries de-DE, then de, then the neutral table, and
            ' yields Nothing if Nuovo is in none of them.
            Return ResourceManager.GetString("Nuovo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Salva() As String
        Get
            Return ResourceManager.GetString("Salva", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Lista() As String
        Get
            Return ResourceManager.GetString("Lista", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Modifica() As String
        Get
            Return ResourceManager.GetString("Modifica", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Stampa() As String
        Get
            Return ResourceManager.GetString("Stampa", resourceCulture)
        End Get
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

    Friend Shared ReadOnly Property Esc() As String
        Get
            Return ResourceManager.GetString("Esc", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property MicrosoftSansSerif() As String
        Get
            Return ResourceManager.GetString("MicrosoftSansSerif", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Descrizione() As String
        Get
            Return ResourceManager.GetString("Descrizione", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property NotePedana() As String
        Get
            Return ResourceManager.GetString("NotePedana", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key text is passed verbatim, so this long name must match the table entry exactly.
    ''' Changing the literal or the entry name without the other makes the property return Nothing.
    ''' </summary>
    Friend Shared ReadOnly Property Giacenzainizialedellapedanadaquivienesottratosuccessivamenteperilcalco() As String
        Get
            Return ResourceManager.GetString("Giacenzainizialedellapedanadaquivienesottratosuccessivamenteperilcalco", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property lodellegiacenze() As String
        Get
            Return ResourceManager.GetString("lodellegiacenze", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Giacenza() As String
        Get
            Return ResourceManager.GetString("Giacenza", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Prezzo() As String
        Get
            Return ResourceManager.GetString("Prezzo", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Pedane() As String
        Get
            Return ResourceManager.GetString("Pedane", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property CodPedana() As String
        Get
            Return ResourceManager.GetString("CodPedana", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property ModificaeseguitaconSuccesso() As String
        Get
            Return ResourceManager.GetString("ModificaeseguitaconSuccesso", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property CancellazioneeseguitaconSuccesso() As String
        Get
            Return ResourceManager.GetString("CancellazioneeseguitaconSuccesso", resourceCulture)
        End Get
    End Property

    Friend Shared ReadOnly Property Inserimentoeffettuatoconsuccesso() As String
        Get
            Return ResourceManager.GetString("Inserimentoeffettuatoconsuccesso", resourceCulture)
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
            ' Like every other property, this returns a String that may be Nothing. If no table
            ' exists under the base name at all, it throws MissingManifestResourceException
            ' instead.
            Return ResourceManager.GetString("AttenzioneinserirevalorenumericoperPrezzo", resourceCulture)
        End Get
    End Property
End Class
End Namespace
