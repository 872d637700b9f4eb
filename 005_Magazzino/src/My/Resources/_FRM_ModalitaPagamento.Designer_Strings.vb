' Exposes the entries of one embedded string table as read-only shared properties, so form code
' reads a member instead of passing key literals to a ResourceManager. Every property goes through
' the lazily built ResourceManager and passes it the shared culture field, so each lookup depends
' on both. No call order is required: the first property read builds the manager, and Culture may
' be set at any time, affecting only the reads that follow.
Option Strict On
Option Explicit On


Namespace My.Resources

<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
 Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
Friend Class _FRM_ModalitaPagamento
    
    ''' <summary>
    ''' Starts as Nothing and is filled once by the ResourceManager getter. Every later lookup in
    ''' this class reuses the same instance and the resource sets it has already loaded.
    ''' </summary>
    Private Shared resourceMan As Global.System.Resources.ResourceManager
    
    ''' <summary>
    ''' Nothing until Culture is assigned. Passing Nothing to GetString makes the manager use the
    ''' calling thread's CurrentUICulture, so by default each lookup follows the UI language of the
    ''' thread that reads it.
    ''' </summary>
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    ''' <summary>
    ''' All members are Shared, so no instance is ever needed; the attribute silences the analysis
    ''' rule about a constructor nobody calls.
    ''' </summary>
    <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Friend Sub New()
        MyBase.New
    End Sub
    
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
        Get
            If Object.ReferenceEquals(resourceMan, Nothing) Then
                ' The base name is a fixed literal that must match the embedded resource's name
                ' exactly, whatever this class's namespace is. The type's assembly only picks
                ' which assembly and satellites are searched. If nothing exists under that name,
                ' the first GetString throws MissingManifestResourceException.
                Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_ModalitaPagamento", GetType(_FRM_ModalitaPagamento).Assembly)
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
        Set
            ' The field is shared across the whole class, so setting it changes the language for
            ' every caller of these properties, not just the current form. Assigning Nothing
            ' returns to the thread's UI culture.
            resourceCulture = value
        End Set
    End Property
    
    Friend Shared ReadOnly Property Annulla() As String
        Get
            ' GetString walks the culture fallback chain and returns Nothing if the key is absent
            ' from all of them. For example, fr-CA is tried first, then fr, then the neutral
            ' resources in the main assembly.
            Return ResourceManager.GetString("Annulla", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property AttenzioneInserireModalitaPagamentoModalitaPagamento() As String
        Get
            Return ResourceManager.GetString("AttenzioneInserireModalitaPagamentoModalitaPagamento", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property AttenzioneinserirevalorenumericopergiorniRitardo() As String
        Get
            Return ResourceManager.GetString("AttenzioneinserirevalorenumericopergiorniRitardo", resourceCulture)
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
    
    Friend Shared ReadOnly Property Esc() As String
        Get
            Return ResourceManager.GetString("Esc", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property GirniRitardo() As String
        Get
            Return ResourceManager.GetString("GirniRitardo", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Lista() As String
        Get
            Return ResourceManager.GetString("Lista", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property logPointtxt() As String
        Get
            Return ResourceManager.GetString("logPointtxt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property MicrosoftSansSerif() As String
        Get
            Return ResourceManager.GetString("MicrosoftSansSerif", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property ModalitaPagamento() As String
        Get
            Return ResourceManager.GetString("ModalitaPagamento", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property ModalitaPagamentoMagazzino() As String
        Get
            Return ResourceManager.GetString("ModalitaPagamentoMagazzino", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Modifica() As String
        Get
            Return ResourceManager.GetString("Modifica", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Nuovo() As String
        Get
            Return ResourceManager.GetString("Nuovo", resourceCulture)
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
    
    Friend Shared ReadOnly Property Stampa() As String
        Get
            Return ResourceManager.GetString("Stampa", resourceCulture)
        End Get
    End Property
End Class
End Namespace
