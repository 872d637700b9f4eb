Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_RicercaModificaArticoli
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_RicercaModificaArticoli", GetType(_FRM_RicercaModificaArticoli).Assembly)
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
        
        Friend Shared ReadOnly Property AltriDati() As String
            Get
                Return ResourceManager.GetString("AltriDati", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property AnnullaFsett() As String
            Get
                Return ResourceManager.GetString("AnnullaFsett", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Arial() As String
            Get
                Return ResourceManager.GetString("Arial", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Articoli() As String
            Get
                Return ResourceManager.GetString("Articoli", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Articolo() As String
            Get
                Return ResourceManager.GetString("Articolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Articoloeliminatocorrettamente() As String
            Get
                Return ResourceManager.GetString("Articoloeliminatocorrettamente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ArticoloinseritoCorrettamente() As String
            Get
                Return ResourceManager.GetString("ArticoloinseritoCorrettamente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cancellafott() As String
            Get
                Return ResourceManager.GetString("Cancellafott", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CancellareLarticoloSelezionato() As String
            Get
                Return ResourceManager.GetString("CancellareLarticoloSelezionato", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Capienza() As String
            Get
                Return ResourceManager.GetString("Capienza", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Categoria() As String
            Get
                Return ResourceManager.GetString("Categoria", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CategoriaMerceologica() As String
            Get
                Return ResourceManager.GetString("CategoriaMerceologica", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CercaArticolo() As String
            Get
                Return ResourceManager.GetString("CercaArticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodArticolo() As String
            Get
                Return ResourceManager.GetString("CodArticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CodiceArticolo() As String
            Get
                Return ResourceManager.GetString("CodiceArticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Codicebarre() As String
            Get
                Return ResourceManager.GetString("Codicebarre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DataInserimento() As String
            Get
                Return ResourceManager.GetString("DataInserimento", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DataScadenza() As String
            Get
                Return ResourceManager.GetString("DataScadenza", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DataUltimaModifica() As String
            Get
                Return ResourceManager.GetString("DataUltimaModifica", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DatiPrincipali() As String
            Get
                Return ResourceManager.GetString("DatiPrincipali", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Descrizione() As String
            Get
                Return ResourceManager.GetString("Descrizione", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DeselezionaTutto() As String
            Get
                Return ResourceManager.GetString("DeselezionaTutto", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property eanUnotre() As String
            Get
                Return ResourceManager.GetString("eanUnotre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Forniture() As String
            Get
                Return ResourceManager.GetString("Forniture", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Giacenza() As String
            Get
                Return ResourceManager.GetString("Giacenza", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IndicailtipodiarticolopentoleVITIOTTONE() As String
            Get
                Return ResourceManager.GetString("IndicailtipodiarticolopentoleVITIOTTONE", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IndicaLaposizioneallinternodelmagazzino() As String
            Get
                Return ResourceManager.GetString("IndicaLaposizioneallinternodelmagazzino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InserireilMagazzinoincuiDepositarelamerce() As String
            Get
                Return ResourceManager.GetString("InserireilMagazzinoincuiDepositarelamerce", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Iva() As String
            Get
                Return ResourceManager.GetString("Iva", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Listadeifornitoridellarticoloselezionato() As String
            Get
                Return ResourceManager.GetString("Listadeifornitoridellarticoloselezionato", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ListaFQuattr() As String
            Get
                Return ResourceManager.GetString("ListaFQuattr", resourceCulture)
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
        
        Friend Shared ReadOnly Property ModificaArticolo() As String
            Get
                Return ResourceManager.GetString("ModificaArticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Note() As String
            Get
                Return ResourceManager.GetString("Note", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Nuovo() As String
            Get
                Return ResourceManager.GetString("Nuovo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property NuovoFDue() As String
            Get
                Return ResourceManager.GetString("NuovoFDue", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property percentualediguadagniochesivuoleimpostaresudiesso() As String
            Get
                Return ResourceManager.GetString("percentualediguadagniochesivuoleimpostaresudiesso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Peso() As String
            Get
                Return ResourceManager.GetString("Peso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PosizioneMagazzino() As String
            Get
                Return ResourceManager.GetString("PosizioneMagazzino", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Prezzo() As String
            Get
                Return ResourceManager.GetString("Prezzo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PrezzoAcquisto() As String
            Get
                Return ResourceManager.GetString("PrezzoAcquisto", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Prezzodiacquistodellarticolo() As String
            Get
                Return ResourceManager.GetString("Prezzodiacquistodellarticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Prezzodivenditadellarticolocomprensivodiricaricobase() As String
            Get
                Return ResourceManager.GetString("Prezzodivenditadellarticolocomprensivodiricaricobase", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property PrezzoVendita() As String
            Get
                Return ResourceManager.GetString("PrezzoVendita", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RappresentailRepartodiappartenenzaFerramentacasalinghi() As String
            Get
                Return ResourceManager.GetString("RappresentailRepartodiappartenenzaFerramentacasalinghi", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RicaricoBase() As String
            Get
                Return ResourceManager.GetString("RicaricoBase", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property RicPointBase() As String
            Get
                Return ResourceManager.GetString("RicPointBase", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SalvaFtre() As String
            Get
                Return ResourceManager.GetString("SalvaFtre", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SceltaArticolo() As String
            Get
                Return ResourceManager.GetString("SceltaArticolo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ScortaMinima() As String
            Get
                Return ResourceManager.GetString("ScortaMinima", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SelezionaTutto() As String
            Get
                Return ResourceManager.GetString("SelezionaTutto", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property SottoCategoria() As String
            Get
                Return ResourceManager.GetString("SottoCategoria", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property StampaFSei() As String
            Get
                Return ResourceManager.GetString("StampaFSei", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property UnitaMisura() As String
            Get
                Return ResourceManager.GetString("UnitaMisura", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
