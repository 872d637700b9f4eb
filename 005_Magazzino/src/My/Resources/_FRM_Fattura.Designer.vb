Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Class _FRM_Fattura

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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Fattura", GetType(_FRM_Fattura).Assembly)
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

        Friend Shared ReadOnly Property aConto() As String
            Get
                Return ResourceManager.GetString("aConto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AggiuntiModificaarticolo() As String
            Get
                Return ResourceManager.GetString("AggiuntiModificaarticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AnagrafichePointAnagrafiche_UnoPointNominativoASNominativoVettore() As String
            Get
                Return ResourceManager.GetString("AnagrafichePointAnagrafiche_UnoPointNominativoASNominativoVettore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property arico() As String
            Get
                Return ResourceManager.GetString("arico", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Articolofinitoeseguireilcarico() As String
            Get
                Return ResourceManager.GetString("Articolofinitoeseguireilcarico", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property aspettoesteriorebeni() As String
            Get
                Return ResourceManager.GetString("aspettoesteriorebeni", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzionearticoloinesistenteononinserito() As String
            Get
                Return ResourceManager.GetString("Attenzionearticoloinesistenteononinserito", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneClienteinesistenteInserirecomenuovoCliente() As String
            Get
                Return ResourceManager.GetString("AttenzioneClienteinesistenteInserirecomenuovoCliente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneEstatacancellataomodificataladescrizionediunatipologiaacuifacevariferimentounarticolonellastampaverrastampatalatipologiamaseverrAmodificatoildocumentolatipologiapuocambiare() As String
            Get
                Return ResourceManager.GetString("AttenzioneEstatacancellataomodificataladescrizionediunatipologiaacuifacevariferimentounarticolonellastampaverrastampatalatipologiamaseverrAmodificatoildocumentolatipologiapuocambiare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneimmagineBLANKPointjpgmancantenelladirectorystampequestofileEindispensabileperlastampa() As String
            Get
                Return ResourceManager.GetString("AttenzioneimmagineBLANKPointjpgmancantenelladirectorystampequestofileEindispensabileperlastampa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzioneinseirevalorenumerico() As String
            Get
                Return ResourceManager.GetString("Attenzioneinseirevalorenumerico", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzioneinserirealmenounarticoloperilsalvataggiodellastampa() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserirealmenounarticoloperilsalvataggiodellastampa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzioneinserireilclienteperlastampa() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserireilclienteperlastampa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzioneinserirevalorenumericocomeprogressivo() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserirevalorenumericocomeprogressivo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneinserireValorenumericoPerColli() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserireValorenumericoPerColli", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzioneinserirevalorenumericoperlapercentualediiva() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserirevalorenumericoperlapercentualediiva", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneinserireValorenumericoPerSconto() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserireValorenumericoPerSconto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneinserireValorenumericoperSpeseSpedizione() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserireValorenumericoperSpeseSpedizione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneladatanonEditipovalido() As String
            Get
                Return ResourceManager.GetString("AttenzioneladatanonEditipovalido", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzionelafatturacontienearticoliconivadiverseperimpostareunaivagenericainimpotazionitoglierelaspuntausaivadiarticoli() As String
            Get
                Return ResourceManager.GetString("Attenzionelafatturacontienearticoliconivadiverseperimpostareunaivagenericainimpotazionitoglierelaspuntausaivadiarticoli", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzionesalvarelastampaprimadiinseriregliarticoli() As String
            Get
                Return ResourceManager.GetString("Attenzionesalvarelastampaprimadiinseriregliarticoli", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzionesalvareprimalastampapereffettuarelinserimentodegliarticoli() As String
            Get
                Return ResourceManager.GetString("Attenzionesalvareprimalastampapereffettuarelinserimentodegliarticoli", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttezioneinserireValoreNumerico() As String
            Get
                Return ResourceManager.GetString("AttezioneinserireValoreNumerico", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CancellaFUnoDue() As String
            Get
                Return ResourceManager.GetString("CancellaFUnoDue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CausaleTrasporto() As String
            Get
                Return ResourceManager.GetString("CausaleTrasporto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Citta() As String
            Get
                Return ResourceManager.GetString("Citta", resourceCulture)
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

        Friend Shared ReadOnly Property CodiceArticolO() As String
            Get
                Return ResourceManager.GetString("CodiceArticolO", resourceCulture)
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

        Friend Shared ReadOnly Property Colli() As String
            Get
                Return ResourceManager.GetString("Colli", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Con() As String
            Get
                Return ResourceManager.GetString("Con", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property consentediselezionareunvettore() As String
            Get
                Return ResourceManager.GetString("consentediselezionareunvettore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPointAPointPPoint() As String
            Get
                Return ResourceManager.GetString("CPointAPointPPoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CPointfPointPPointIV() As String
            Get
                Return ResourceManager.GetString("CPointfPointPPointIV", resourceCulture)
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

        Friend Shared ReadOnly Property descrizionedellacausaledeltrasporto() As String
            Get
                Return ResourceManager.GetString("descrizionedellacausaledeltrasporto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DescTipologia() As String
            Get
                Return ResourceManager.GetString("DescTipologia", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DeterminaselaFatturaEstatapagata() As String
            Get
                Return ResourceManager.GetString("DeterminaselaFatturaEstatapagata", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DeterminaselaFatturaEstataSospesa() As String
            Get
                Return ResourceManager.GetString("DeterminaselaFatturaEstataSospesa", resourceCulture)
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

        Friend Shared ReadOnly Property DPointdPointT() As String
            Get
                Return ResourceManager.GetString("DPointdPointT", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DS() As String
            Get
                Return ResourceManager.GetString("DS", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DSintestazione() As String
            Get
                Return ResourceManager.GetString("DSintestazione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DSrighe() As String
            Get
                Return ResourceManager.GetString("DSrighe", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property edelmesepernoneffettuareerroridigiacenzatoglierelaspuntaperlosc() As String
            Get
                Return ResourceManager.GetString("edelmesepernoneffettuareerroridigiacenzatoglierelaspuntaperlosc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EliminarelastampaCorrente() As String
            Get
                Return ResourceManager.GetString("EliminarelastampaCorrente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EliminazioneeffettuataCorrettamente() As String
            Get
                Return ResourceManager.GetString("EliminazioneeffettuataCorrettamente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Esc() As String
            Get
                Return ResourceManager.GetString("Esc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Escedallaschermatadistampa() As String
            Get
                Return ResourceManager.GetString("Escedallaschermatadistampa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fattura() As String
            Get
                Return ResourceManager.GetString("Fattura", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FDueListaArticoliFtreListaAnagraficheFQuattrListaPagamentiFCinqListaVettori() As String
            Get
                Return ResourceManager.GetString("FDueListaArticoliFtreListaAnagraficheFQuattrListaPagamentiFCinqListaVettori", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FirmaConducente() As String
            Get
                Return ResourceManager.GetString("FirmaConducente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FirmaDestinatario() As String
            Get
                Return ResourceManager.GetString("FirmaDestinatario", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FirmaVettore() As String
            Get
                Return ResourceManager.GetString("FirmaVettore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROMAnagraficheASAnagrafiche_UnoRIGHTJOINStampaLEFTJOINModalitaPagamentoONStampaPointRcodPagamentoUgual() As String
            Get
                Return ResourceManager.GetString("FROMAnagraficheASAnagrafiche_UnoRIGHTJOINStampaLEFTJOINModalitaPagamentoONStampaPointRcodP" & _
                        "agamentoUgual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HelpAutocomposizioneStampaindexPointhtm() As String
            Get
                Return ResourceManager.GetString("HelpAutocomposizioneStampaindexPointhtm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property HelpFUno() As String
            Get
                Return ResourceManager.GetString("HelpFUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IdemCliente() As String
            Get
                Return ResourceManager.GetString("IdemCliente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Immagini() As String
            Get
                Return ResourceManager.GetString("Immagini", resourceCulture)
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

        Friend Shared ReadOnly Property Impostazioni() As String
            Get
                Return ResourceManager.GetString("Impostazioni", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Indirizzo() As String
            Get
                Return ResourceManager.GetString("Indirizzo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property inSaldo() As String
            Get
                Return ResourceManager.GetString("inSaldo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Iva() As String
            Get
                Return ResourceManager.GetString("Iva", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ListastampeFUnoUno() As String
            Get
                Return ResourceManager.GetString("ListastampeFUnoUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LOGOINTESTAZIONE() As String
            Get
                Return ResourceManager.GetString("LOGOINTESTAZIONE", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property logPointtxt() As String
            Get
                Return ResourceManager.GetString("logPointtxt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LuogoDestinazione() As String
            Get
                Return ResourceManager.GetString("LuogoDestinazione", resourceCulture)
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

        Friend Shared ReadOnly Property ModalitaPagamentoPointCodPagamentoLEFTJOINAnagraficheONStampaPointRcodClienteUgualAnagrafichePointCodAnagrafica() As String
            Get
                Return ResourceManager.GetString("ModalitaPagamentoPointCodPagamentoLEFTJOINAnagraficheONStampaPointRcodClienteUgualAnagraf" & _
                        "ichePointCodAnagrafica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NDue() As String
            Get
                Return ResourceManager.GetString("NDue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NelcasosivogliamodificarelastampapiuvoltenelcasodifattureCumulativ() As String
            Get
                Return ResourceManager.GetString("NelcasosivogliamodificarelastampapiuvoltenelcasodifattureCumulativ", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property newitem() As String
            Get
                Return ResourceManager.GetString("newitem", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Nome() As String
            Get
                Return ResourceManager.GetString("Nome", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NomedelClientesesceltodallalistavieneinseritoilnomeedilcognome() As String
            Get
                Return ResourceManager.GetString("NomedelClientesesceltodallalistavieneinseritoilnomeedilcognome", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property nominativo() As String
            Get
                Return ResourceManager.GetString("nominativo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Note() As String
            Get
                Return ResourceManager.GetString("Note", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Numero() As String
            Get
                Return ResourceManager.GetString("Numero", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property numerocolli() As String
            Get
                Return ResourceManager.GetString("numerocolli", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NumPointTelPoint() As String
            Get
                Return ResourceManager.GetString("NumPointTelPoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NuovoFott() As String
            Get
                Return ResourceManager.GetString("NuovoFott", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ONAnagrafiche_UnoPointCodAnagraficaUgualStampaPointRcodVettorewherestampaPointCodDocumentoUgual() As String
            Get
                Return ResourceManager.GetString("ONAnagrafiche_UnoPointCodAnagraficaUgualStampaPointRcodVettorewherestampaPointCodDocumentoU" & _
                        "gual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Pagamento() As String
            Get
                Return ResourceManager.GetString("Pagamento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Pagato() As String
            Get
                Return ResourceManager.GetString("Pagato", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PercentualiivaLabel() As String
            Get
                Return ResourceManager.GetString("PercentualiivaLabel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Preventivo() As String
            Get
                Return ResourceManager.GetString("Preventivo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Prezzo() As String
            Get
                Return ResourceManager.GetString("Prezzo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProvPoint() As String
            Get
                Return ResourceManager.GetString("ProvPoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Pulisceicampiepreparaperunnuovodocumento() As String
            Get
                Return ResourceManager.GetString("Pulisceicampiepreparaperunnuovodocumento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QPointta() As String
            Get
                Return ResourceManager.GetString("QPointta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Riferimento() As String
            Get
                Return ResourceManager.GetString("Riferimento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RiferimentoaDPointdPointTdel() As String
            Get
                Return ResourceManager.GetString("RiferimentoaDPointdPointTdel", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property RiferimentodellaFatturasevienechiamatounDDTgiaemessocompareilrife() As String
            Get
                Return ResourceManager.GetString("RiferimentodellaFatturasevienechiamatounDDTgiaemessocompareilrife", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property rimentoalddtperlemanazionedellafattura() As String
            Get
                Return ResourceManager.GetString("rimentoalddtperlemanazionedellafattura", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SalvaFnov() As String
            Get
                Return ResourceManager.GetString("SalvaFnov", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SalvagaggioeffettuatoCorrettamente() As String
            Get
                Return ResourceManager.GetString("SalvagaggioeffettuatoCorrettamente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Salvarelastampa() As String
            Get
                Return ResourceManager.GetString("Salvarelastampa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ScaricaMagazzino() As String
            Get
                Return ResourceManager.GetString("ScaricaMagazzino", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Sconto() As String
            Get
                Return ResourceManager.GetString("Sconto", resourceCulture)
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

        Friend Shared ReadOnly Property Sospesa() As String
            Get
                Return ResourceManager.GetString("Sospesa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SpeseSpedizione() As String
            Get
                Return ResourceManager.GetString("SpeseSpedizione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property spondentiverrannovalorizzatiautomaticamente() As String
            Get
                Return ResourceManager.GetString("spondentiverrannovalorizzatiautomaticamente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Stampa() As String
            Get
                Return ResourceManager.GetString("Stampa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StampaFUnoZer() As String
            Get
                Return ResourceManager.GetString("StampaFUnoZer", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StampasalvataPointPointPoint() As String
            Get
                Return ResourceManager.GetString("StampasalvataPointPointPoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StampeBLANKPointJPG() As String
            Get
                Return ResourceManager.GetString("StampeBLANKPointJPG", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property stampeFatturaPointrep() As String
            Get
                Return ResourceManager.GetString("stampeFatturaPointrep", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property stampestampaPointrep() As String
            Get
                Return ResourceManager.GetString("stampestampaPointrep", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tab() As String
            Get
                Return ResourceManager.GetString("tab", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tipodistampachedovrAessereeffettuata() As String
            Get
                Return ResourceManager.GetString("tipodistampachedovrAessereeffettuata", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tipologia() As String
            Get
                Return ResourceManager.GetString("Tipologia", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TotaleFatturaEuro() As String
            Get
                Return ResourceManager.GetString("TotaleFatturaEuro", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TotImponibileEuro() As String
            Get
                Return ResourceManager.GetString("TotImponibileEuro", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TotImportoEuro() As String
            Get
                Return ResourceManager.GetString("TotImportoEuro", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Trasporto() As String
            Get
                Return ResourceManager.GetString("Trasporto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TXT_NOMINATIVO() As String
            Get
                Return ResourceManager.GetString("TXT_NOMINATIVO", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UPointMPoint() As String
            Get
                Return ResourceManager.GetString("UPointMPoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UsoInterno() As String
            Get
                Return ResourceManager.GetString("UsoInterno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Vettore() As String
            Get
                Return ResourceManager.GetString("Vettore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property visualizzailcalendarioperlaselezionedelladata() As String
            Get
                Return ResourceManager.GetString("visualizzailcalendarioperlaselezionedelladata", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VisualizzalalistadeiAnagraficheinseritiscegliendounClienteicampicorri() As String
            Get
                Return ResourceManager.GetString("VisualizzalalistadeiAnagraficheinseritiscegliendounClienteicampicorri", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Visualizzalastampaconidatiinseriti() As String
            Get
                Return ResourceManager.GetString("Visualizzalastampaconidatiinseriti", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property VisualizzareilDPointdPointToStamparelaRelativaFattura() As String
            Get
                Return ResourceManager.GetString("VisualizzareilDPointdPointToStamparelaRelativaFattura", resourceCulture)
            End Get
        End Property

    End Class
End Namespace
