Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_Impostazioni
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Impostazioni", GetType(_FRM_Impostazioni).Assembly)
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
        
        Friend Shared ReadOnly Property Annulla() As String
            Get
                Return ResourceManager.GetString("Annulla", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzioneinserirevalorenumericoperlivapredefinita() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserirevalorenumericoperlivapredefinita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzionelivapredefinita() As String
            Get
                Return ResourceManager.GetString("Attenzionelivapredefinita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Attenzioneselezionareilmagazzinoperloscarico() As String
            Get
                Return ResourceManager.GetString("Attenzioneselezionareilmagazzinoperloscarico", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Esci() As String
            Get
                Return ResourceManager.GetString("Esci", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Gestioneiva() As String
            Get
                Return ResourceManager.GetString("Gestioneiva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Impostazioni() As String
            Get
                Return ResourceManager.GetString("Impostazioni", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ImpostazionisalvateCorrettamenteriavviareilprogrammaperrendereeffettivelemodifiche() As String
            Get
                Return ResourceManager.GetString("ImpostazionisalvateCorrettamenteriavviareilprogrammaperrendereeffettivelemodifiche", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ivapredefinita() As String
            Get
                Return ResourceManager.GetString("ivapredefinita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Lista() As String
            Get
                Return ResourceManager.GetString("Lista", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MagazzinoScarico() As String
            Get
                Return ResourceManager.GetString("MagazzinoScarico", resourceCulture)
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
        
        Friend Shared ReadOnly Property Salva() As String
            Get
                Return ResourceManager.GetString("Salva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property senonsonostatiancoraimmessimagazzininelprogrammaandaresutabelleepoi() As String
            Get
                Return ResourceManager.GetString("senonsonostatiancoraimmessimagazzininelprogrammaandaresutabelleepoi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Stampa() As String
            Get
                Return ResourceManager.GetString("Stampa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property TXT_IvaPredefinitaPointHelpString() As String
            Get
                Return ResourceManager.GetString("TXT_IvaPredefinitaPointHelpString", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property VisualizzaCreditoPedaneinnotestampa() As String
            Get
                Return ResourceManager.GetString("VisualizzaCreditoPedaneinnotestampa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property visualizzailsaldopedanenellasezionenotedellastampa() As String
            Get
                Return ResourceManager.GetString("visualizzailsaldopedanenellasezionenotedellastampa", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Visualizzaivariprezzicomprensividiiva() As String
            Get
                Return ResourceManager.GetString("Visualizzaivariprezzicomprensividiiva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property visualizzaprezziconiva() As String
            Get
                Return ResourceManager.GetString("visualizzaprezziconiva", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
