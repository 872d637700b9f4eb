Namespace My.Resources

    '''<summary>
    '''  Classe di risorse fortemente tipizzata, per la ricerca di stringhe localizzate e così via.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class _FRM_EsportazioneDati

        Private Shared resourceMan As Global.System.Resources.ResourceManager

        Private Shared resourceCulture As Global.System.Globalization.CultureInfo

        Friend Sub New()
            MyBase.New()
        End Sub

        '''<summary>
        '''  Restituisce l'istanza di ResourceManager nella cache utilizzata da questa classe.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Magazzino._FRM_EsportazioneDati", GetType(_FRM_EsportazioneDati).Assembly)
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

        Friend Shared ReadOnly Property Addebitospese() As String
            Get
                Return ResourceManager.GetString("Addebitospese", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Agente() As String
            Get
                Return ResourceManager.GetString("Agente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Aggiornamentoeseguitoconsuccesso() As String
            Get
                Return ResourceManager.GetString("Aggiornamentoeseguitoconsuccesso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Aggiornamentotabella() As String
            Get
                Return ResourceManager.GetString("Aggiornamentotabella", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Anagrafiche() As String
            Get
                Return ResourceManager.GetString("Anagrafiche", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property AndDataUltimaModificaAnd() As String
            Get
                Return ResourceManager.GetString("AndDataUltimaModificaAnd", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property app_offline() As String
            Get
                Return ResourceManager.GetString("app_offline", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property app_offlineUno() As String
            Get
                Return ResourceManager.GetString("app_offlineUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Articoli() As String
            Get
                Return ResourceManager.GetString("Articoli", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzioneinserireunadatavalidaperdatacreazione() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserireunadatavalidaperdatacreazione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Attenzioneinserireunadatavalidaperdataultimamodifica() As String
            Get
                Return ResourceManager.GetString("Attenzioneinserireunadatavalidaperdataultimamodifica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Avanzate() As String
            Get
                Return ResourceManager.GetString("Avanzate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Banche() As String
            Get
                Return ResourceManager.GetString("Banche", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property categoria_merceologica() As String
            Get
                Return ResourceManager.GetString("categoria_merceologica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Categorie() As String
            Get
                Return ResourceManager.GetString("Categorie", resourceCulture)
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

        Friend Shared ReadOnly Property DaDataCreazione() As String
            Get
                Return ResourceManager.GetString("DaDataCreazione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DaDataultimaModifica() As String
            Get
                Return ResourceManager.GetString("DaDataultimaModifica", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DataInserimentoMinCadate() As String
            Get
                Return ResourceManager.GetString("DataInserimentoMinCadate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property di() As String
            Get
                Return ResourceManager.GetString("di", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property DueZerZerZerZerUnoZerUno() As String
            Get
                Return ResourceManager.GetString("DueZerZerZerZerUnoZerUno", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property eccedenzapeso() As String
            Get
                Return ResourceManager.GetString("eccedenzapeso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property entieverratrattatocomeuncliente() As String
            Get
                Return ResourceManager.GetString("entieverratrattatocomeuncliente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Errorenellaconnessioneallabasedati() As String
            Get
                Return ResourceManager.GetString("Errorenellaconnessioneallabasedati", resourceCulture)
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

        Friend Shared ReadOnly Property Esporta() As String
            Get
                Return ResourceManager.GetString("Esporta", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Esportaglielementiselezionati() As String
            Get
                Return ResourceManager.GetString("Esportaglielementiselezionati", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property EsportazioneDati() As String
            Get
                Return ResourceManager.GetString("EsportazioneDati", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Ferma() As String
            Get
                Return ResourceManager.GetString("Ferma", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fermaloperazioneincorso() As String
            Get
                Return ResourceManager.GetString("Fermaloperazioneincorso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Fornitore() As String
            Get
                Return ResourceManager.GetString("Fornitore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property FROMGiacenzeINNERJOINarticoliONGiacenzePointRcodArticoloUgualarticoliPointCodArticolo() As String
            Get
                Return ResourceManager.GetString("FROMGiacenzeINNERJOINarticoliONGiacenzePointRcodArticoloUgualarticoliPointCodArticolo", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property gentieverratrattatocomeunAgente() As String
            Get
                Return ResourceManager.GetString("gentieverratrattatocomeunAgente", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Giacenze() As String
            Get
                Return ResourceManager.GetString("Giacenze", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property GROUPBYGiacenzePointRcodArticoloGiacenzePointRcodTipologiaGiacenzePointCodGiacenza() As String
            Get
                Return ResourceManager.GetString("GROUPBYGiacenzePointRcodArticoloGiacenzePointRcodTipologiaGiacenzePointCodGiacenza", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property iatorieverratrattatocomemediatore() As String
            Get
                Return ResourceManager.GetString("iatorieverratrattatocomemediatore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Immagini() As String
            Get
                Return ResourceManager.GetString("Immagini", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property immaginiarticoli() As String
            Get
                Return ResourceManager.GetString("immaginiarticoli", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Impostazioni() As String
            Get
                Return ResourceManager.GetString("Impostazioni", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Listinicorrieri() As String
            Get
                Return ResourceManager.GetString("Listinicorrieri", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Magazzini() As String
            Get
                Return ResourceManager.GetString("Magazzini", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Magazzino() As String
            Get
                Return ResourceManager.GetString("Magazzino", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Mediatore() As String
            Get
                Return ResourceManager.GetString("Mediatore", resourceCulture)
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

        Friend Shared ReadOnly Property Nazioni() As String
            Get
                Return ResourceManager.GetString("Nazioni", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Nazionicorrieri() As String
            Get
                Return ResourceManager.GetString("Nazionicorrieri", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ntorieverratrattatocomeunfornitore() As String
            Get
                Return ResourceManager.GetString("ntorieverratrattatocomeunfornitore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PagaPointNazionicorrieri() As String
            Get
                Return ResourceManager.GetString("PagaPointNazionicorrieri", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Personale() As String
            Get
                Return ResourceManager.GetString("Personale", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property PointPointPoint() As String
            Get
                Return ResourceManager.GetString("PointPointPoint", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property prodotticorrelati() As String
            Get
                Return ResourceManager.GetString("prodotticorrelati", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property province() As String
            Get
                Return ResourceManager.GetString("province", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Provincia() As String
            Get
                Return ResourceManager.GetString("Provincia", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property publicdatiPointtxt() As String
            Get
                Return ResourceManager.GetString("publicdatiPointtxt", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property record() As String
            Get
                Return ResourceManager.GetString("record", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Reparti() As String
            Get
                Return ResourceManager.GetString("Reparti", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property righeCategoria() As String
            Get
                Return ResourceManager.GetString("righeCategoria", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property righesupercategoria() As String
            Get
                Return ResourceManager.GetString("righesupercategoria", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Riprendeloperazionesospesa() As String
            Get
                Return ResourceManager.GetString("Riprendeloperazionesospesa", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Riprendi() As String
            Get
                Return ResourceManager.GetString("Riprendi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property sconti_e_promozioni() As String
            Get
                Return ResourceManager.GetString("sconti_e_promozioni", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Scontiepromozioni() As String
            Get
                Return ResourceManager.GetString("Scontiepromozioni", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property selezionandoquestaopzionequestoutenteverravisualizzatonellalistadegliA() As String
            Get
                Return ResourceManager.GetString("selezionandoquestaopzionequestoutenteverravisualizzatonellalistadegliA", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeicli() As String
            Get
                Return ResourceManager.GetString("selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeicli", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeifor() As String
            Get
                Return ResourceManager.GetString("selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeifor", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeimed() As String
            Get
                Return ResourceManager.GetString("selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeimed", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeitra() As String
            Get
                Return ResourceManager.GetString("selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeitra", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeivet() As String
            Get
                Return ResourceManager.GetString("selezionandoquestaopzionequestoutenteverravisualizzatonellalistadeivet", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property selezionandoquestaopzionequestoutenteverravisualizzatonellalistadelper() As String
            Get
                Return ResourceManager.GetString("selezionandoquestaopzionequestoutenteverravisualizzatonellalistadelper", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property sonaleeverratrattatocomepersonale() As String
            Get
                Return ResourceManager.GetString("sonaleeverratrattatocomepersonale", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property sospendeloperazioneincorso() As String
            Get
                Return ResourceManager.GetString("sospendeloperazioneincorso", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Sospendi() As String
            Get
                Return ResourceManager.GetString("Sospendi", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property sottoCategoria_merc() As String
            Get
                Return ResourceManager.GetString("sottoCategoria_merc", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SottoCategorie() As String
            Get
                Return ResourceManager.GetString("SottoCategorie", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SpesepagamCorrieri() As String
            Get
                Return ResourceManager.GetString("SpesepagamCorrieri", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property sportatoriieverratrattatocomeuntrasportatore() As String
            Get
                Return ResourceManager.GetString("sportatoriieverratrattatocomeuntrasportatore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property SuperCategorie() As String
            Get
                Return ResourceManager.GetString("SuperCategorie", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Tipologie() As String
            Get
                Return ResourceManager.GetString("Tipologie", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property tipologierighe() As String
            Get
                Return ResourceManager.GetString("tipologierighe", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property torieverratrattatocomeunvettore() As String
            Get
                Return ResourceManager.GetString("torieverratrattatocomeunvettore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Trasportatore() As String
            Get
                Return ResourceManager.GetString("Trasportatore", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property Trasporti() As String
            Get
                Return ResourceManager.GetString("Trasporti", resourceCulture)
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

        Friend Shared ReadOnly Property Visualizzapaginainlavorazionedurantelafasediesportazione() As String
            Get
                Return ResourceManager.GetString("Visualizzapaginainlavorazionedurantelafasediesportazione", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property wherearticoliPointwebUgualtrueandarticoliPointDataInserimentoMinCadate() As String
            Get
                Return ResourceManager.GetString("wherearticoliPointwebUgualtrueandarticoliPointDataInserimentoMinCadate", resourceCulture)
            End Get
        End Property

        Friend Shared ReadOnly Property ZoneCorrieri() As String
            Get
                Return ResourceManager.GetString("ZoneCorrieri", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
