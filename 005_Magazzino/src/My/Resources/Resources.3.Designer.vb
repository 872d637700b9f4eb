Namespace My.Resources

    '''<summary>
    '''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_ProdottiCorrelati

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub

        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_ProdottiCorrelati", GetType(_FRM_ProdottiCorrelati).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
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

        Friend Shared ReadOnly Property Attenzionesalvarelasupercategoriaperaggiungeredellecategorie() As String
            Get
                Return ResourceManager.GetString("Attenzionesalvarelasupercategoriaperaggiungeredellecategorie", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzioneselezionareunarticolo() As String
            Get
                Return ResourceManager.GetString("Attenzioneselezionareunarticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cancellaretuttigliarticolicorrelatiassociatiallarticoloselezionato() As String
            Get
                Return ResourceManager.GetString("Cancellaretuttigliarticolicorrelatiassociatiallarticoloselezionato", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cancellazioneeffettuataconsucesso() As String
            Get
                Return ResourceManager.GetString("Cancellazioneeffettuataconsucesso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Descrizione() As String
            Get
                Return ResourceManager.GetString("Descrizione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ElencoArticoliCorrelati() As String
            Get
                Return ResourceManager.GetString("ElencoArticoliCorrelati", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Errorenellaconnessionealserver() As String
            Get
                Return ResourceManager.GetString("Errorenellaconnessionealserver", resourceCulture)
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

        Friend Shared ReadOnly Property Nuovo() As String
            Get
                Return ResourceManager.GetString("Nuovo", resourceCulture)
            End Get
        End Property
    End Class

    '''<summary>
    '''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_Prove

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub

        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Prove", GetType(_FRM_Prove).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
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

        Friend Shared ReadOnly Property Articolo() As String
            Get
                Return ResourceManager.GetString("Articolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cliente() As String
            Get
                Return ResourceManager.GetString("Cliente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Data() As String
            Get
                Return ResourceManager.GetString("Data", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ellaprova() As String
            Get
                Return ResourceManager.GetString("ellaprova", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property esc() As String
            Get
                Return ResourceManager.GetString("esc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property help() As String
            Get
                Return ResourceManager.GetString("help", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property IlprezzopagatoverraaggiuntoaltotaleScontrinonelmovimentoconladatad() As String
            Get
                Return ResourceManager.GetString("IlprezzopagatoverraaggiuntoaltotaleScontrinonelmovimentoconladatad", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Movimento() As String
            Get
                Return ResourceManager.GetString("Movimento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Pagato() As String
            Get
                Return ResourceManager.GetString("Pagato", resourceCulture)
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

        Friend Shared ReadOnly Property Prove() As String
            Get
                Return ResourceManager.GetString("Prove", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Quantita() As String
            Get
                Return ResourceManager.GetString("Quantita", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property salva() As String
            Get
                Return ResourceManager.GetString("salva", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SalvataggioAvvenutoconsuccesso() As String
            Get
                Return ResourceManager.GetString("SalvataggioAvvenutoconsuccesso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Scarico() As String
            Get
                Return ResourceManager.GetString("Scarico", resourceCulture)
            End Get
        End Property
    End Class

    '''<summary>
    '''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_Qualifica

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub

        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Qualifica", GetType(_FRM_Qualifica).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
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

        Friend Shared ReadOnly Property AttenzioneinserireDescrizioneQualifica() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserireDescrizioneQualifica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AttenzioneinserireValoreNumericoperImportoOra() As String
            Get
                Return ResourceManager.GetString("AttenzioneinserireValoreNumericoperImportoOra", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cancella() As String
            Get
                Return ResourceManager.GetString("Cancella", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CodQualifica() As String
            Get
                Return ResourceManager.GetString("CodQualifica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Descrizione() As String
            Get
                Return ResourceManager.GetString("Descrizione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Esci() As String
            Get
                Return ResourceManager.GetString("Esci", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ImportoOra() As String
            Get
                Return ResourceManager.GetString("ImportoOra", resourceCulture)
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

        Friend Shared ReadOnly Property ModificaeseguitaCorrettamente() As String
            Get
                Return ResourceManager.GetString("ModificaeseguitaCorrettamente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property NoteQualifica() As String
            Get
                Return ResourceManager.GetString("NoteQualifica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Nuovo() As String
            Get
                Return ResourceManager.GetString("Nuovo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Qualificaeliminatacorrettamente() As String
            Get
                Return ResourceManager.GetString("Qualificaeliminatacorrettamente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property QualificaInseritocorrettamente() As String
            Get
                Return ResourceManager.GetString("QualificaInseritocorrettamente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Qualifiche() As String
            Get
                Return ResourceManager.GetString("Qualifiche", resourceCulture)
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

    '''<summary>
    '''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0")>  _
    Friend Class _FRM_Registra

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub

        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Registra", GetType(_FRM_Registra).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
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

        Friend Shared ReadOnly Property Attenzionecodiceerrato() As String
            Get
                Return ResourceManager.GetString("Attenzionecodiceerrato", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzioneinserireilcodicediregistrazione() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserireilcodicediregistrazione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property inserirequilastringaperlaregistrazioneottenutatramiteregistrazione() As String
            Get
                Return ResourceManager.GetString("inserirequilastringaperlaregistrazioneottenutatramiteregistrazione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property kerneltreDue() As String
            Get
                Return ResourceManager.GetString("kerneltreDue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property MicrosoftSansSerif() As String
            Get
                Return ResourceManager.GetString("MicrosoftSansSerif", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ProgrammaRegistrato() As String
            Get
                Return ResourceManager.GetString("ProgrammaRegistrato", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Registra() As String
            Get
                Return ResourceManager.GetString("Registra", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Registrailprodotto() As String
            Get
                Return ResourceManager.GetString("Registrailprodotto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Registrazione() As String
            Get
                Return ResourceManager.GetString("Registrazione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Spedirelastringavisualizzatainmododaregistrareilproprioprodotto() As String
            Get
                Return ResourceManager.GetString("Spedirelastringavisualizzatainmododaregistrareilproprioprodotto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Startup() As String
            Get
                Return ResourceManager.GetString("Startup", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StringadaRiferire() As String
            Get
                Return ResourceManager.GetString("StringadaRiferire", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Stringaperlaregistrazione() As String
            Get
                Return ResourceManager.GetString("Stringaperlaregistrazione", resourceCulture)
            End Get
        End Property
    End Class

    '''<summary>
    '''  Classe di risorse fortemente tipizzata per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_Repot

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub

        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_Repot", GetType(_FRM_Repot).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        '''<summary>
        '''  Esegue l'override della proprietà CurrentUICulture del thread corrente per tutte le
        '''  ricerche di risorse eseguite utilizzando questa classe di risorse fortemente tipizzata.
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

        Friend Shared ReadOnly Property _And() As String
            Get
                Return ResourceManager.GetString("And", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _imgsrcUgual() As String
            Get
                Return ResourceManager.GetString("<imgsrcUgual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _td() As String
            Get
                Return ResourceManager.GetString("<td", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property _trMin() As String
            Get
                Return ResourceManager.GetString("<trMin", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AnagrafichePointIndirizzoFROMAnagraficheASAnagrafiche_UnoRIGHTJOINStampaLEFTJOINModalitaPagamento() As String
            Get
                Return ResourceManager.GetString("AnagrafichePointIndirizzoFROMAnagraficheASAnagrafiche_UnoRIGHTJOINStampaLEFTJOINModalita" & _
                        "Pagamento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AnagraficheRIGHTJOINTestataOrdineONAnagrafichePointCodAnagraficaUgual() As String
            Get
                Return ResourceManager.GetString("AnagraficheRIGHTJOINTestataOrdineONAnagrafichePointCodAnagraficaUgual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AndimmagineAziAnd() As String
            Get
                Return ResourceManager.GetString("AndimmagineAziAnd", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Anteprima() As String
            Get
                Return ResourceManager.GetString("Anteprima", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ASNominativoVettoreAnagrafichePointNominativoASNOminativoClienteAnagrafichePointCognomeanagrafichePointtelefonoanagrafichePointcellulareanagrafichePointindirizzoAnagrafichePointCAP() As String
            Get
                Return ResourceManager.GetString("ASNominativoVettoreAnagrafichePointNominativoASNOminativoClienteAnagrafichePointCognomean" & _
                        "agrafichePointtelefonoanagrafichePointcellulareanagrafichePointindirizzoAnagrafi" & _
                        "chePointCAP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property bgcolorUgualSharpEQuattrEQuattrEQuattr() As String
            Get
                Return ResourceManager.GetString("bgcolorUgualSharpEQuattrEQuattrEQuattr", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CAP() As String
            Get
                Return ResourceManager.GetString("CAP", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CausaleTrasporto() As String
            Get
                Return ResourceManager.GetString("CausaleTrasporto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Cognome() As String
            Get
                Return ResourceManager.GetString("Cognome", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Colli() As String
            Get
                Return ResourceManager.GetString("Colli", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property CreditiPointhtm() As String
            Get
                Return ResourceManager.GetString("CreditiPointhtm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Data() As String
            Get
                Return ResourceManager.GetString("Data", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataCredito() As String
            Get
                Return ResourceManager.GetString("DataCredito", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Debito() As String
            Get
                Return ResourceManager.GetString("Debito", resourceCulture)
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

        Friend Shared ReadOnly Property fatturaDuePointhtm() As String
            Get
                Return ResourceManager.GetString("fatturaDuePointhtm", resourceCulture)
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

        Friend Shared ReadOnly Property ImpostaPagina() As String
            Get
                Return ResourceManager.GetString("ImpostaPagina", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Iva() As String
            Get
                Return ResourceManager.GetString("Iva", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ivatre() As String
            Get
                Return ResourceManager.GetString("ivatre", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Cap() As String
            Get
                Return ResourceManager.GetString("LBL_Cap", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Causale() As String
            Get
                Return ResourceManager.GetString("LBL_Causale", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Cellulare() As String
            Get
                Return ResourceManager.GetString("LBL_Cellulare", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Colli() As String
            Get
                Return ResourceManager.GetString("LBL_Colli", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Data() As String
            Get
                Return ResourceManager.GetString("LBL_Data", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_DescIva() As String
            Get
                Return ResourceManager.GetString("LBL_DescIva", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_DescIvaDue() As String
            Get
                Return ResourceManager.GetString("LBL_DescIvaDue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_DescIVaUno() As String
            Get
                Return ResourceManager.GetString("LBL_DescIVaUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Destinazione() As String
            Get
                Return ResourceManager.GetString("LBL_Destinazione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Imponibile() As String
            Get
                Return ResourceManager.GetString("LBL_Imponibile", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Indirizzo() As String
            Get
                Return ResourceManager.GetString("LBL_Indirizzo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Intestazione() As String
            Get
                Return ResourceManager.GetString("LBL_Intestazione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_IntestazioneIndirizzo() As String
            Get
                Return ResourceManager.GetString("LBL_IntestazioneIndirizzo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_IntestazionePIva() As String
            Get
                Return ResourceManager.GetString("LBL_IntestazionePIva", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_IntestazioneTelefono() As String
            Get
                Return ResourceManager.GetString("LBL_IntestazioneTelefono", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Iva() As String
            Get
                Return ResourceManager.GetString("LBL_Iva", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_IvaDue() As String
            Get
                Return ResourceManager.GetString("LBL_IvaDue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_IvaUno() As String
            Get
                Return ResourceManager.GetString("LBL_IvaUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Localita() As String
            Get
                Return ResourceManager.GetString("LBL_Localita", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Nominativo() As String
            Get
                Return ResourceManager.GetString("LBL_Nominativo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Note() As String
            Get
                Return ResourceManager.GetString("LBL_Note", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_NumFattura() As String
            Get
                Return ResourceManager.GetString("LBL_NumFattura", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Pagamento() As String
            Get
                Return ResourceManager.GetString("LBL_Pagamento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_percIvaDue() As String
            Get
                Return ResourceManager.GetString("LBL_percIvaDue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_percIvatre() As String
            Get
                Return ResourceManager.GetString("LBL_percIvatre", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_percIvaUno() As String
            Get
                Return ResourceManager.GetString("LBL_percIvaUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_percSconto() As String
            Get
                Return ResourceManager.GetString("LBL_percSconto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Riferimento() As String
            Get
                Return ResourceManager.GetString("LBL_Riferimento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_RigaIntestazione() As String
            Get
                Return ResourceManager.GetString("LBL_RigaIntestazione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Sconto() As String
            Get
                Return ResourceManager.GetString("LBL_Sconto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_SpeseSpedizione() As String
            Get
                Return ResourceManager.GetString("LBL_SpeseSpedizione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Telefono() As String
            Get
                Return ResourceManager.GetString("LBL_Telefono", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_TipoFattura() As String
            Get
                Return ResourceManager.GetString("LBL_TipoFattura", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Totale() As String
            Get
                Return ResourceManager.GetString("LBL_Totale", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_TotImporto() As String
            Get
                Return ResourceManager.GetString("LBL_TotImporto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_ToTIvaDue() As String
            Get
                Return ResourceManager.GetString("LBL_ToTIvaDue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_TOTIvatre() As String
            Get
                Return ResourceManager.GetString("LBL_TOTIvatre", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_ToTIvaUno() As String
            Get
                Return ResourceManager.GetString("LBL_ToTIvaUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_Trasporto() As String
            Get
                Return ResourceManager.GetString("LBL_Trasporto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property LBL_UsoInterno() As String
            Get
                Return ResourceManager.GetString("LBL_UsoInterno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ListaArticoli() As String
            Get
                Return ResourceManager.GetString("ListaArticoli", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ModalitaPagamentoPointModalitaPagamentoTestataOrdinePointFROMModalitaPagamentoRIGHTJOIN() As String
            Get
                Return ResourceManager.GetString("ModalitaPagamentoPointModalitaPagamentoTestataOrdinePointFROMModalitaPagamentoRIGHTJOIN", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Nominativo() As String
            Get
                Return ResourceManager.GetString("Nominativo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Note() As String
            Get
                Return ResourceManager.GetString("Note", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ONStampaPointRcodPagamentoUgualModalitaPagamentoPointCodPagamentoLEFTJOINAnagraficheONStampaPointRcodCliente() As String
            Get
                Return ResourceManager.GetString("ONStampaPointRcodPagamentoUgualModalitaPagamentoPointCodPagamentoLEFTJOINAnagraficheONSta" & _
                        "mpaPointRcodCliente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property OrdineFornitorePointhtm() As String
            Get
                Return ResourceManager.GetString("OrdineFornitorePointhtm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Pagato() As String
            Get
                Return ResourceManager.GetString("Pagato", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property pagatoFROMCreditiwhereCreditiPointRcodClienteUgual() As String
            Get
                Return ResourceManager.GetString("pagatoFROMCreditiwhereCreditiPointRcodClienteUgual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Prezzo() As String
            Get
                Return ResourceManager.GetString("Prezzo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Quantita() As String
            Get
                Return ResourceManager.GetString("Quantita", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property rCodarticolo() As String
            Get
                Return ResourceManager.GetString("rCodarticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Salva() As String
            Get
                Return ResourceManager.GetString("Salva", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ScontoUno() As String
            Get
                Return ResourceManager.GetString("ScontoUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ScorporoIvaDue() As String
            Get
                Return ResourceManager.GetString("ScorporoIvaDue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ScorporoIvatre() As String
            Get
                Return ResourceManager.GetString("ScorporoIvatre", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ScorporoIvaUno() As String
            Get
                Return ResourceManager.GetString("ScorporoIvaUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Stampa() As String
            Get
                Return ResourceManager.GetString("Stampa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StampeCreditiPointhtm() As String
            Get
                Return ResourceManager.GetString("StampeCreditiPointhtm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StampefatturaDuePointhtm() As String
            Get
                Return ResourceManager.GetString("StampefatturaDuePointhtm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property StampeOrdineFornitorePointhtm() As String
            Get
                Return ResourceManager.GetString("StampeOrdineFornitorePointhtm", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TestataOrdinePointRcodFornitoreONModalitaPagamentoPointCodPagamentoUgualTestataOrdinePointRcodPagamento() As String
            Get
                Return ResourceManager.GetString("TestataOrdinePointRcodFornitoreONModalitaPagamentoPointCodPagamentoUgualTestataOrdinePoin" & _
                        "tRcodPagamento", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TotaleFattura() As String
            Get
                Return ResourceManager.GetString("TotaleFattura", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TotIva() As String
            Get
                Return ResourceManager.GetString("TotIva", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TotIvaDue() As String
            Get
                Return ResourceManager.GetString("TotIvaDue", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property TotIvaUno() As String
            Get
                Return ResourceManager.GetString("TotIvaUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ToTSconto() As String
            Get
                Return ResourceManager.GetString("ToTSconto", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UgualAnagrafichePointCodAnagraficaONAnagrafiche_UnoPointCodAnagraficaUgualStampaPointRcodVettore() As String
            Get
                Return ResourceManager.GetString("UgualAnagrafichePointCodAnagraficaONAnagrafiche_UnoPointCodAnagraficaUgualStampaPointRcodVet" & _
                        "tore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property UnitaMisura() As String
            Get
                Return ResourceManager.GetString("UnitaMisura", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property whereCodOrdineUgual() As String
            Get
                Return ResourceManager.GetString("whereCodOrdineUgual", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property wherestampaPointCodDocumentoUgual() As String
            Get
                Return ResourceManager.GetString("wherestampaPointCodDocumentoUgual", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
