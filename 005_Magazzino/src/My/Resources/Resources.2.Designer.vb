Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class _FRM_Articoli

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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Articoli", GetType(_FRM_Articoli).Assembly)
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

        Friend Shared ReadOnly Property Aggiungeunatipologiaaquestoarticolo() As String
            Get
                Return ResourceManager.GetString("Aggiungeunatipologiaaquestoarticolo", resourceCulture)
            End Get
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

        Friend Shared ReadOnly Property Articoli() As String
            Get
                Return ResourceManager.GetString("Articoli", resourceCulture)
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

        Friend Shared ReadOnly Property AttenzioneDatanonValida() As String
            Get
                Return ResourceManager.GetString("AttenzioneDatanonValida", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzionegiaesisteunarticoloconCodiceArticolo() As String
            Get
                Return ResourceManager.GetString("AttenzionegiaesisteunarticoloconCodiceArticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzionegiaesisteunarticoloconCodiceBarre() As String
            Get
                Return ResourceManager.GetString("AttenzionegiaesisteunarticoloconCodiceBarre", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzionegiaesisteunarticolocondescrizione() As String
            Get
                Return ResourceManager.GetString("Attenzionegiaesisteunarticolocondescrizione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneillistinoCinqnonEditiponumerico() As String
            Get
                Return ResourceManager.GetString("AttenzioneillistinoCinqnonEditiponumerico", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneillistinoDuenonEditiponumerico() As String
            Get
                Return ResourceManager.GetString("AttenzioneillistinoDuenonEditiponumerico", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneillistinoQuattrnonEditiponumerico() As String
            Get
                Return ResourceManager.GetString("AttenzioneillistinoQuattrnonEditiponumerico", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneillistinoSeinonEditiponumerico() As String
            Get
                Return ResourceManager.GetString("AttenzioneillistinoSeinonEditiponumerico", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneillistinotrenonEditiponumerico() As String
            Get
                Return ResourceManager.GetString("AttenzioneillistinotrenonEditiponumerico", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneillistinoUnononEditiponumerico() As String
            Get
                Return ResourceManager.GetString("AttenzioneillistinoUnononEditiponumerico", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneInserireDescrizione() As String
            Get
                Return ResourceManager.GetString("AttenzioneInserireDescrizione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneinserireunadatavalidaperDataInserimento() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserireunadatavalidaperDataInserimento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneinserireunadatavalidaperDataScadenza() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserireunadatavalidaperDataScadenza", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneinserireunadatavalidaperDataUltimaModifica() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserireunadatavalidaperDataUltimaModifica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneinserirevaloreNumerico() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserirevaloreNumerico", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneinserirevalorenumericoperillistinoSei() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserirevalorenumericoperillistinoSei", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneinserirevaloreNumericoperlascortaminima() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserirevaloreNumericoperlascortaminima", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzionelivanonEditiponumerico() As String
            Get
                Return ResourceManager.GetString("AttenzionelivanonEditiponumerico", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzionetipologiagiAassegniataperquestoarticolo() As String
            Get
                Return ResourceManager.GetString("AttenzionetipologiagiAassegniataperquestoarticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CancellaFott() As String
            Get
                Return ResourceManager.GetString("CancellaFott", resourceCulture)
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

        Friend Shared ReadOnly Property CategoriaMerceologica() As String
            Get
                Return ResourceManager.GetString("CategoriaMerceologica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CerauncodibeaBarreunivocoperquestoarticoloinformatoeanUnotre() As String
            Get
                Return ResourceManager.GetString("CerauncodibeaBarreunivocoperquestoarticoloinformatoeanUnotre", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CercaTraFOrnitori() As String
            Get
                Return ResourceManager.GetString("CercaTraFOrnitori", resourceCulture)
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

        Friend Shared ReadOnly Property codImmagine() As String
            Get
                Return ResourceManager.GetString("codImmagine", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Crea() As String
            Get
                Return ResourceManager.GetString("Crea", resourceCulture)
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

        Friend Shared ReadOnly Property eanUnotre() As String
            Get
                Return ResourceManager.GetString("eanUnotre", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property eimpostaregliarticolidellecommerceconlerelativeimmagini() As String
            Get
                Return ResourceManager.GetString("eimpostaregliarticolidellecommerceconlerelativeimmagini", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FornituraCancellataCorrettamente() As String
            Get
                Return ResourceManager.GetString("FornituraCancellataCorrettamente", resourceCulture)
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

        Friend Shared ReadOnly Property Giacenze() As String
            Get
                Return ResourceManager.GetString("Giacenze", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ImgMaxi() As String
            Get
                Return ResourceManager.GetString("ImgMaxi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IMGmini() As String
            Get
                Return ResourceManager.GetString("IMGmini", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ImmagineCancellataCorrettamente() As String
            Get
                Return ResourceManager.GetString("ImmagineCancellataCorrettamente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Immagini() As String
            Get
                Return ResourceManager.GetString("Immagini", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property impostalarticolocomeunanovitAnelsitowebconsentedivisualizzarelascri() As String
            Get
                Return ResourceManager.GetString("impostalarticolocomeunanovitAnelsitowebconsentedivisualizzarelascri", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Impostalostatodellarticolosedeveesserevisualizzatonelweb() As String
            Get
                Return ResourceManager.GetString("Impostalostatodellarticolosedeveesserevisualizzatonelweb", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property impostareilistinidalprimoallultimo() As String
            Get
                Return ResourceManager.GetString("impostareilistinidalprimoallultimo", resourceCulture)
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

        Friend Shared ReadOnly Property ListaArticoli() As String
            Get
                Return ResourceManager.GetString("ListaArticoli", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Listadeifornitoridellarticoloselezionato() As String
            Get
                Return ResourceManager.GetString("Listadeifornitoridellarticoloselezionato", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ListadelleimmaginidellarticoloselezionatoimpostandoquestalistaEpossibil() As String
            Get
                Return ResourceManager.GetString("ListadelleimmaginidellarticoloselezionatoimpostandoquestalistaEpossibil", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ListaFQuattr() As String
            Get
                Return ResourceManager.GetString("ListaFQuattr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Listini() As String
            Get
                Return ResourceManager.GetString("Listini", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ListinoCinq() As String
            Get
                Return ResourceManager.GetString("ListinoCinq", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ListinoDue() As String
            Get
                Return ResourceManager.GetString("ListinoDue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ListinoQuattr() As String
            Get
                Return ResourceManager.GetString("ListinoQuattr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ListinoSei() As String
            Get
                Return ResourceManager.GetString("ListinoSei", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Listinotre() As String
            Get
                Return ResourceManager.GetString("Listinotre", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ListinoUno() As String
            Get
                Return ResourceManager.GetString("ListinoUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property logPointtxt() As String
            Get
                Return ResourceManager.GetString("logPointtxt", resourceCulture)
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

        Friend Shared ReadOnly Property ModificaeseguitaCorrettamente() As String
            Get
                Return ResourceManager.GetString("ModificaeseguitaCorrettamente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ModificaFCinq() As String
            Get
                Return ResourceManager.GetString("ModificaFCinq", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ModificareLarticoloSelezionato() As String
            Get
                Return ResourceManager.GetString("ModificareLarticoloSelezionato", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Note() As String
            Get
                Return ResourceManager.GetString("Note", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NovitA() As String
            Get
                Return ResourceManager.GetString("NovitA", resourceCulture)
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

        Friend Shared ReadOnly Property permettediimpostarelunitadimisuraperquestoarticolo() As String
            Get
                Return ResourceManager.GetString("permettediimpostarelunitadimisuraperquestoarticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property permettediselezionarelunitadimisuraperquestoarticolo() As String
            Get
                Return ResourceManager.GetString("permettediselezionarelunitadimisuraperquestoarticolo", resourceCulture)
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

        Friend Shared ReadOnly Property preparaperunnuovoinserimentoounanuovaricerca() As String
            Get
                Return ResourceManager.GetString("preparaperunnuovoinserimentoounanuovaricerca", resourceCulture)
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

        Friend Shared ReadOnly Property prezzodivenditainbaseallistinodelclientepredefinitoUno() As String
            Get
                Return ResourceManager.GetString("prezzodivenditainbaseallistinodelclientepredefinitoUno", resourceCulture)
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

        Friend Shared ReadOnly Property rimuovelatipologiaassociataallarticolo() As String
            Get
                Return ResourceManager.GetString("rimuovelatipologiaassociataallarticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SalvaFtre() As String
            Get
                Return ResourceManager.GetString("SalvaFtre", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Schedaattivasolosuselezionedellarticolo() As String
            Get
                Return ResourceManager.GetString("Schedaattivasolosuselezionedellarticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ScortaMinima() As String
            Get
                Return ResourceManager.GetString("ScortaMinima", resourceCulture)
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

        Friend Shared ReadOnly Property tab() As String
            Get
                Return ResourceManager.GetString("tab", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tipologia() As String
            Get
                Return ResourceManager.GetString("Tipologia", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tipologie() As String
            Get
                Return ResourceManager.GetString("Tipologie", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tipologieassegnateaquestoarticolo() As String
            Get
                Return ResourceManager.GetString("Tipologieassegnateaquestoarticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tipologieassociateaquestoarticolo() As String
            Get
                Return ResourceManager.GetString("Tipologieassociateaquestoarticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tipologieesistenti() As String
            Get
                Return ResourceManager.GetString("Tipologieesistenti", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ttaNovitA() As String
            Get
                Return ResourceManager.GetString("ttaNovitA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UnitaMisura() As String
            Get
                Return ResourceManager.GetString("UnitaMisura", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UsacomeimmagineListanelWeb() As String
            Get
                Return ResourceManager.GetString("UsacomeimmagineListanelWeb", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Visualizzalalistainbasealleimpostazioniinserite() As String
            Get
                Return ResourceManager.GetString("Visualizzalalistainbasealleimpostazioniinserite", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Web() As String
            Get
                Return ResourceManager.GetString("Web", resourceCulture)
            End Get
        End Property
    End Class

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class _FRM_ArticoliWeb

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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_ArticoliWeb", GetType(_FRM_ArticoliWeb).Assembly)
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

        Friend Shared ReadOnly Property Cerca() As String
            Get
                Return ResourceManager.GetString("Cerca", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Codarticolo() As String
            Get
                Return ResourceManager.GetString("Codarticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COL_Codarticolo() As String
            Get
                Return ResourceManager.GetString("COL_Codarticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COL_Descrizione() As String
            Get
                Return ResourceManager.GetString("COL_Descrizione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property COL_Web() As String
            Get
                Return ResourceManager.GetString("COL_Web", resourceCulture)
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

        Friend Shared ReadOnly Property Impostazionesalvatacorrettamente() As String
            Get
                Return ResourceManager.GetString("Impostazionesalvatacorrettamente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RecordInseriti() As String
            Get
                Return ResourceManager.GetString("RecordInseriti", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Salva() As String
            Get
                Return ResourceManager.GetString("Salva", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property web() As String
            Get
                Return ResourceManager.GetString("web", resourceCulture)
            End Get
        End Property
    End Class

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class _FRM_BackUp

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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_BackUp", GetType(_FRM_BackUp).Assembly)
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

        Friend Shared ReadOnly Property Arial() As String
            Get
                Return ResourceManager.GetString("Arial", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneScegliereildatabasedaRipristinare() As String
            Get
                Return ResourceManager.GetString("AttenzioneScegliereildatabasedaRipristinare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneScegliereildatabasedasostituire() As String
            Get
                Return ResourceManager.GetString("AttenzioneScegliereildatabasedasostituire", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneScegliereildatabaseinuso() As String
            Get
                Return ResourceManager.GetString("AttenzioneScegliereildatabaseinuso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneScegliereladirectorydisalvataggio() As String
            Get
                Return ResourceManager.GetString("AttenzioneScegliereladirectorydisalvataggio", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneScegliereprimaildatabasedaripristinare() As String
            Get
                Return ResourceManager.GetString("AttenzioneScegliereprimaildatabasedaripristinare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BackUp() As String
            Get
                Return ResourceManager.GetString("BackUp", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BackUpDatabase() As String
            Get
                Return ResourceManager.GetString("BackUpDatabase", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property BackUpeffettuatoCOrrettamente() As String
            Get
                Return ResourceManager.GetString("BackUpeffettuatoCOrrettamente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Databasedaripristinare() As String
            Get
                Return ResourceManager.GetString("Databasedaripristinare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DatabasedaSostiuire() As String
            Get
                Return ResourceManager.GetString("DatabasedaSostiuire", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Databaseinuso() As String
            Get
                Return ResourceManager.GetString("Databaseinuso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Directorydisalvataggio() As String
            Get
                Return ResourceManager.GetString("Directorydisalvataggio", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property fileMDBPointaccdbPointaccdb() As String
            Get
                Return ResourceManager.GetString("fileMDBPointaccdbPointaccdb", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Help() As String
            Get
                Return ResourceManager.GetString("Help", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property logPointtxt() As String
            Get
                Return ResourceManager.GetString("logPointtxt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MagazzinoUno() As String
            Get
                Return ResourceManager.GetString("MagazzinoUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Pointaccdb() As String
            Get
                Return ResourceManager.GetString("Pointaccdb", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Ripristina() As String
            Get
                Return ResourceManager.GetString("Ripristina", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RipristinaDatabase() As String
            Get
                Return ResourceManager.GetString("RipristinaDatabase", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Ripristinaildatabaseconilbackupsalvato() As String
            Get
                Return ResourceManager.GetString("Ripristinaildatabaseconilbackupsalvato", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RipristinoeffettuatoCOrrettamente() As String
            Get
                Return ResourceManager.GetString("RipristinoeffettuatoCOrrettamente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Salvaunacopiadeldatabasenelladirectoryselezionata() As String
            Get
                Return ResourceManager.GetString("Salvaunacopiadeldatabasenelladirectoryselezionata", resourceCulture)
            End Get
        End Property
    End Class

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class _FRM_Banche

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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Banche", GetType(_FRM_Banche).Assembly)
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

        Friend Shared ReadOnly Property APointBPointIPoint() As String
            Get
                Return ResourceManager.GetString("APointBPointIPoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneCancellandolaBancasicancelleraancheimovimentiinerentiallaBancaContinuare() As String
            Get
                Return ResourceManager.GetString("AttenzioneCancellandolaBancasicancelleraancheimovimentiinerentiallaBancaContinuare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneInserireilnomedellabanca() As String
            Get
                Return ResourceManager.GetString("AttenzioneInserireilnomedellabanca", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Banca() As String
            Get
                Return ResourceManager.GetString("Banca", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Banche() As String
            Get
                Return ResourceManager.GetString("Banche", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cancella() As String
            Get
                Return ResourceManager.GetString("cancella", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CancellazioneEseguitaconsuccesso() As String
            Get
                Return ResourceManager.GetString("CancellazioneEseguitaconsuccesso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Citta() As String
            Get
                Return ResourceManager.GetString("Citta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CodBanca() As String
            Get
                Return ResourceManager.GetString("CodBanca", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPointAPointBPoint() As String
            Get
                Return ResourceManager.GetString("CPointAPointBPoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property esci() As String
            Get
                Return ResourceManager.GetString("esci", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property help() As String
            Get
                Return ResourceManager.GetString("help", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Indirizzo() As String
            Get
                Return ResourceManager.GetString("Indirizzo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property InserimentoBancaeffettuatoconsuccesso() As String
            Get
                Return ResourceManager.GetString("InserimentoBancaeffettuatoconsuccesso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ModificaeseguitaCorrettamente() As String
            Get
                Return ResourceManager.GetString("ModificaeseguitaCorrettamente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NomedellaBanca() As String
            Get
                Return ResourceManager.GetString("NomedellaBanca", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nuovo() As String
            Get
                Return ResourceManager.GetString("nuovo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Provincia() As String
            Get
                Return ResourceManager.GetString("Provincia", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property salva() As String
            Get
                Return ResourceManager.GetString("salva", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property stampa() As String
            Get
                Return ResourceManager.GetString("stampa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tab() As String
            Get
                Return ResourceManager.GetString("tab", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
