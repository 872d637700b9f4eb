Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module _FRM_Supercategorie
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        ''' <summary>
        ''' Stays Nothing unless Culture is set. GetString then uses the thread CurrentUICulture,
        ''' which the form's Load handler sets for non-Italian cultures.
        ''' </summary>
        Private resourceCulture As Global.System.Globalization.CultureInfo
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                ' The manager is created on first use and then reused for every lookup. Two
                ' threads reading at once may each build one, and the last assignment is kept.
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    ' The base name must match the embedded resource name. If either is renamed
                    ' alone, the first lookup throws MissingManifestResourceException.
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Supercategorie", GetType(_FRM_Supercategorie).Assembly)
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
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                ' A value set here applies to every property below and overrides the thread UI
                ' culture.
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Attenzione inserire il nome della supercategoria.
        '''</summary>
        Friend ReadOnly Property Attenzioneinserirenomesupercategoria() As String
            Get
                ' GetString falls back from the specific culture to the neutral and then the
                ' default resources. It returns Nothing if no set has the key.
                Return ResourceManager.GetString("Attenzioneinserirenomesupercategoria", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Attenzione, salvare la supercategoria prima di aggiungere delle categorie alla lista.
        '''</summary>
        Friend ReadOnly Property Attenzionesalvarelasupercategoriaperaggiungeredellecategorie() As String
            Get
                Return ResourceManager.GetString("Attenzionesalvarelasupercategoriaperaggiungeredellecategorie", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Aggiornamento eseguito con successo.
        '''</summary>
        Friend ReadOnly Property Aggiornamentoeseguitoconsuccesso() As String
            Get
                Return ResourceManager.GetString("Aggiornamentoeseguitoconsuccesso", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cancella.
        '''</summary>
        Friend ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cancella la supercategoria?.
        '''</summary>
        Friend ReadOnly Property Cancellaresupercategoria() As String
            Get
                Return ResourceManager.GetString("Cancellaresupercategoria", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cancellazione effettuata con successo.
        '''</summary>
        Friend ReadOnly Property Cancellazioneeffettuataconsucesso() As String
            Get
                Return ResourceManager.GetString("Cancellazioneeffettuataconsucesso", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Canc.
        '''</summary>
        Friend ReadOnly Property Canc() As String
            Get
                Return ResourceManager.GetString("Canc", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Categoria.
        '''</summary>
        Friend ReadOnly Property Categoria() As String
            Get
                Return ResourceManager.GetString("Categoria", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Codice.
        '''</summary>
        Friend ReadOnly Property Codice() As String
            Get
                Return ResourceManager.GetString("Codice", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Elenco Categorie della Supercategoria.
        '''</summary>
        Friend ReadOnly Property ElencoCategoriedellaSupercategoria() As String
            Get
                Return ResourceManager.GetString("ElencoCategoriedellaSupercategoria", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Descrizione.
        '''</summary>
        Friend ReadOnly Property Descrizione() As String
            Get
                Return ResourceManager.GetString("Descrizione", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Cod..
        '''</summary>
        Friend ReadOnly Property CodPoint() As String
            Get
                Return ResourceManager.GetString("CodPoint", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Esc.
        '''</summary>
        Friend ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Immagine.
        '''</summary>
        Friend ReadOnly Property Immagine() As String
            Get
                Return ResourceManager.GetString("Immagine", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Ins.
        '''</summary>
        Friend ReadOnly Property Ins() As String
            Get
                Return ResourceManager.GetString("Ins", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Lista.
        '''</summary>
        Friend ReadOnly Property Lista() As String
            Get
                Return ResourceManager.GetString("Lista", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Lista delle categorie riferite alla supercategoria selezionata.
        '''</summary>
        Friend ReadOnly Property Listadellecategorieriferiteallasupercategoriaselezionata() As String
            Get
                Return ResourceManager.GetString("Listadellecategorieriferiteallasupercategoriaselezionata", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Microsoft Sans Serif.
        '''</summary>
        Friend ReadOnly Property MicrosoftSansSerif() As String
            Get
                ' This is a font family name rather than a label. Traduci passes it to every Font
                ' it creates.
                Return ResourceManager.GetString("MicrosoftSansSerif", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Nuovo.
        '''</summary>
        Friend ReadOnly Property Nuovo() As String
            Get
                Return ResourceManager.GetString("Nuovo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to ...
        '''</summary>
        Friend ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to lista categorie, quelle con colore rosso nella lista fanno gia parte di questa supercategoria.
        '''</summary>
        Friend ReadOnly Property listacategoriequelleconcolorerossonellalistafannogiapartediquestasu() As String
            Get
                ' The key is the truncated text itself. Property name and key string must stay
                ' identical when either is edited.
                Return ResourceManager.GetString("listacategoriequelleconcolorerossonellalistafannogiapartediquestasu", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to rimuove la Categoria selezionata per questa supercategoria.
        '''</summary>
        Friend ReadOnly Property rimuovelaCategoriaselezionataperquestasupercategoria() As String
            Get
                Return ResourceManager.GetString("rimuovelaCategoriaselezionataperquestasupercategoria", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Salva.
        '''</summary>
        Friend ReadOnly Property Salva() As String
            Get
                Return ResourceManager.GetString("Salva", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Attenzione Supercategoria già esistente.
        '''</summary>
        Friend ReadOnly Property Attenzionesupercategoriagiaesistente() As String
            Get
                Return ResourceManager.GetString("Attenzionesupercategoriagiaesistente", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Supercategoria.
        '''</summary>
        Friend ReadOnly Property SUpercategoria() As String
            Get
                ' The key keeps the "SUpercategoria" casing. VB callers may write any casing, but
                ' lookups are case-sensitive by default, so this string must match the resource
                ' key exactly.
                Return ResourceManager.GetString("SUpercategoria", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Supercategorie.
        '''</summary>
        Friend ReadOnly Property Supercategorie() As String
            Get
                Return ResourceManager.GetString("Supercategorie", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string similar to Supercategoria di riferimento, se non è stata selezionata dalla lista al salvataggio verra aggiunta come nuova.
        '''</summary>
        Friend ReadOnly Property SupercategoriadiriferimentosenonEstataselezionatadallalistaalsalvatag() As String
            Get
                ' The key is truncated like the one above. Renaming the entry in the resources
                ' means changing this string too, or the lookup returns Nothing.
                Return ResourceManager.GetString("SupercategoriadiriferimentosenonEstataselezionatadallalistaalsalvatag", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
