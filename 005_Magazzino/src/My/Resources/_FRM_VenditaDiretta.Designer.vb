Namespace My.Resources

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")> _
    Friend Class _FRM_VenditaDiretta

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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_VenditaDiretta", GetType(_FRM_VenditaDiretta).Assembly)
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

        Friend Shared ReadOnly Property AggiuntiModificaarticolo() As String
            Get
                Return ResourceManager.GetString("AggiuntiModificaarticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AnnullaFott() As String
            Get
                Return ResourceManager.GetString("AnnullaFott", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Articolofinitoeseguireilcarico() As String
            Get
                Return ResourceManager.GetString("Articolofinitoeseguireilcarico", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzionearticoloinesistenteononinserito() As String
            Get
                Return ResourceManager.GetString("Attenzionearticoloinesistenteononinserito", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneEstatacancellataunatipologiaacuifacevariferimentounarticolonellastampaverrastampatalatipologiamaseverrAmodificatoildocumentolatipologiapuocambiare() As String
            Get
                Return ResourceManager.GetString("AttenzioneEstatacancellataunatipologiaacuifacevariferimentounarticolonellastampaverr"& _
                        "astampatalatipologiamaseverrAmodificatoildocumentolatipologiapuocambiare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzioneinserirevalorenumerico() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserirevalorenumerico", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzioneinserirevalorenumericoperilcontante() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserirevalorenumericoperilcontante", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneProdottoFinito() As String
            Get
                Return ResourceManager.GetString("AttenzioneProdottoFinito", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzionesalvareprimalastampapereffettuarelinserimentodegliarticoli() As String
            Get
                Return ResourceManager.GetString("Attenzionesalvareprimalastampapereffettuarelinserimentodegliarticoli", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Canc() As String
            Get
                Return ResourceManager.GetString("Canc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cancellarelavenditaselezionata() As String
            Get
                Return ResourceManager.GetString("Cancellarelavenditaselezionata", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property cancellazioneeffettuataconsuccesso() As String
            Get
                Return ResourceManager.GetString("cancellazioneeffettuataconsuccesso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cliente() As String
            Get
                Return ResourceManager.GetString("Cliente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CodAnagrafica() As String
            Get
                Return ResourceManager.GetString("CodAnagrafica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Codarticolo() As String
            Get
                Return ResourceManager.GetString("Codarticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Codice() As String
            Get
                Return ResourceManager.GetString("Codice", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CodiceArticolo() As String
            Get
                Return ResourceManager.GetString("CodiceArticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CodiceBarre() As String
            Get
                Return ResourceManager.GetString("CodiceBarre", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CodRIgaDOcumento() As String
            Get
                Return ResourceManager.GetString("CodRIgaDOcumento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CodTipologia() As String
            Get
                Return ResourceManager.GetString("CodTipologia", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Col_Movimento() As String
            Get
                Return ResourceManager.GetString("Col_Movimento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Contante() As String
            Get
                Return ResourceManager.GetString("Contante", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Data() As String
            Get
                Return ResourceManager.GetString("Data", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Descrizione() As String
            Get
                Return ResourceManager.GetString("Descrizione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DescTipologia() As String
            Get
                Return ResourceManager.GetString("DescTipologia", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DG_Codarticolo() As String
            Get
                Return ResourceManager.GetString("DG_Codarticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DG_CodRIgaDOcumento() As String
            Get
                Return ResourceManager.GetString("DG_CodRIgaDOcumento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DG_Descrizione() As String
            Get
                Return ResourceManager.GetString("DG_Descrizione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DG_Imponibile() As String
            Get
                Return ResourceManager.GetString("DG_Imponibile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DG_Importo() As String
            Get
                Return ResourceManager.GetString("DG_Importo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DG_Iva() As String
            Get
                Return ResourceManager.GetString("DG_Iva", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DG_Prezzo() As String
            Get
                Return ResourceManager.GetString("DG_Prezzo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DG_Quantita() As String
            Get
                Return ResourceManager.GetString("DG_Quantita", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DG_RCodarticolo() As String
            Get
                Return ResourceManager.GetString("DG_RCodarticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DG_ScontoDue() As String
            Get
                Return ResourceManager.GetString("DG_ScontoDue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DG_ScontoUno() As String
            Get
                Return ResourceManager.GetString("DG_ScontoUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DG_Tipologia() As String
            Get
                Return ResourceManager.GetString("DG_Tipologia", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DG_UnitaMisura() As String
            Get
                Return ResourceManager.GetString("DG_UnitaMisura", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Esci() As String
            Get
                Return ResourceManager.GetString("Esci", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Imponibile() As String
            Get
                Return ResourceManager.GetString("Imponibile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Importo() As String
            Get
                Return ResourceManager.GetString("Importo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Iva() As String
            Get
                Return ResourceManager.GetString("Iva", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ListaFUnoUno() As String
            Get
                Return ResourceManager.GetString("ListaFUnoUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property messaggio() As String
            Get
                Return ResourceManager.GetString("messaggio", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MicrosoftSansSerif() As String
            Get
                Return ResourceManager.GetString("MicrosoftSansSerif", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property movimento() As String
            Get
                Return ResourceManager.GetString("movimento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MovimentosalvatoCorrettamente() As String
            Get
                Return ResourceManager.GetString("MovimentosalvatoCorrettamente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NDue() As String
            Get
                Return ResourceManager.GetString("NDue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property newitem() As String
            Get
                Return ResourceManager.GetString("newitem", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NPointMovimento() As String
            Get
                Return ResourceManager.GetString("NPointMovimento", resourceCulture)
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

        Friend Shared ReadOnly Property Prova() As String
            Get
                Return ResourceManager.GetString("Prova", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProvaResa() As String
            Get
                Return ResourceManager.GetString("ProvaResa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProvaVenduta() As String
            Get
                Return ResourceManager.GetString("ProvaVenduta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QPointta() As String
            Get
                Return ResourceManager.GetString("QPointta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reso() As String
            Get
                Return ResourceManager.GetString("Reso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ResoCompensato() As String
            Get
                Return ResourceManager.GetString("ResoCompensato", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RestoContante() As String
            Get
                Return ResourceManager.GetString("RestoContante", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SalvaFnov() As String
            Get
                Return ResourceManager.GetString("SalvaFnov", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Scarico() As String
            Get
                Return ResourceManager.GetString("Scarico", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ScontoDue() As String
            Get
                Return ResourceManager.GetString("ScontoDue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ScontoUno() As String
            Get
                Return ResourceManager.GetString("ScontoUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Seleziona() As String
            Get
                Return ResourceManager.GetString("Seleziona", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StampaFUnoZer() As String
            Get
                Return ResourceManager.GetString("StampaFUnoZer", resourceCulture)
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

        Friend Shared ReadOnly Property TOTScontrino() As String
            Get
                Return ResourceManager.GetString("TOTScontrino", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPointMPoint() As String
            Get
                Return ResourceManager.GetString("UPointMPoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Utente() As String
            Get
                Return ResourceManager.GetString("Utente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Vendita() As String
            Get
                Return ResourceManager.GetString("Vendita", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VenditaDiretta() As String
            Get
                Return ResourceManager.GetString("VenditaDiretta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property venditasalvataPointPointPoint() As String
            Get
                Return ResourceManager.GetString("venditasalvataPointPointPoint", resourceCulture)
            End Get
        End Property

    End Class
End Namespace
