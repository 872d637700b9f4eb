Imports System.Reflection
Imports Magazzino
Imports Xunit

''' <summary>The archive screens, each opened from its item of the main window (Archivi) on a fresh database.</summary>
Public Class ArchiviTests
    Implements IDisposable

    ' While a screen's routine runs, each message box is answered Yes (its text kept), a list (FRM_Lista,
    ' FRM_ListaArticoli) gets the row showing the next of Scelte, and another modal window goes to Dialogo.
    Private ReadOnly Messaggi As New List(Of String)
    Private ReadOnly Scelte As New Queue(Of String)
    Private Dialogo As Action(Of Form)
    Private WithEvents Orologio As New Timer With {.Interval = 20}
    Private ReadOnly Dialoghi As New List(Of Form)

    Public Sub New()
        BaseDati.Nuova()
        Orologio.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' the dialogs go before the windows that own them (finalized later, they would lay out a disposed owner)
        For Each d In Dialoghi
            d.Dispose()
        Next
        ChiudiTutto()
        Orologio.Stop()
    End Sub

    Private Sub Orologio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Orologio.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible).ToList()
            If f.Modal AndAlso Not Dialoghi.Contains(f) Then Dialoghi.Add(f)
            Dim testo = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If testo IsNot Nothing Then
                Messaggi.Add(CStr(testo.GetValue(f)))
                f.DialogResult = DialogResult.Yes
            ElseIf TypeOf f Is FRM_Lista OrElse TypeOf f Is FRM_ListaArticoli Then
                If Scelte.Count = 0 Then Continue For
                Dim voce = Ctl(Of ListView)(f, "ListView1").Items.Cast(Of ListViewItem)().FirstOrDefault(Function(i) i.Text = Scelte.Peek() OrElse i.SubItems(1).Text = Scelte.Peek())
                If voce Is Nothing Then Continue For
                Scelte.Dequeue()
                voce.Selected = True
                Esegui(f, "SelezionaVoce")
            ElseIf Dialogo IsNot Nothing AndAlso f.Modal Then
                f.BeginInvoke(Dialogo, f)
                Dialogo = Nothing
            End If
        Next
    End Sub

    ''' <summary>A string of the program's resource tables (its messages).</summary>
    Private Shared Function Testo(ByVal tabella As String, ByVal chiave As String) As String
        Return New Resources.ResourceManager("Magazzino." & tabella, GetType(CLS_Articoli).Assembly).GetString(chiave)
    End Function

    Private Shared Sub Scrivi(ByVal frm As Form, ByVal nome As String, ByVal testo As String)
        Ctl(Of Control)(frm, nome).Text = testo
    End Sub

    Private Sub Scelta(ByVal ParamArray righe() As String)
        For Each r In righe
            Scelte.Enqueue(r)
        Next
    End Sub

    <Fact>
    Public Sub AnagraficaNuovaSiSalvaSiRiprendeDallaListaSiModificaESiCancella()
        Dim frm = Apri(Of FRM_Anagrafica)("Archivi")
        Esegui(frm, "Nuovo")
        Scrivi(frm, "TXT_Nominativo", "Rossi")
        Scrivi(frm, "TXT_DataNascita", "12/05/1975")
        Scrivi(frm, "TXT_Sconto", "5,5")
        Esegui(frm, "Salva")
        Assert.Equal(#5/12/1975#, CDate(Sql("SELECT DataNascita FROM Anagrafiche WHERE Nominativo='Rossi'")))
        Assert.Equal(5.5, Sql("SELECT Sconto FROM Anagrafiche"))

        Scelta("Rossi")
        Esegui(frm, "ListaAnagrafiche")
        Assert.Equal("12/05/1975", Ctl(Of Control)(frm, "TXT_DataNascita").Text)
        Scrivi(frm, "TXT_Nominativo", "Rossi Mario")
        Esegui(frm, "Salva")
        Assert.Equal("Rossi Mario", Sql("SELECT Nominativo FROM Anagrafiche"))

        Scelta("Rossi Mario")
        Esegui(frm, "ListaAnagrafiche")
        Esegui(frm, "CancellaCliente")
        Assert.Equal(0L, Sql("SELECT count(*) FROM Anagrafiche"))
    End Sub

    <Fact>
    Public Sub AnagraficaNuovaDopoUnaSceltaSiAggiungeAllaPrecedente()
        Sql("INSERT INTO Anagrafiche (CodAnagrafica, Nominativo) VALUES (1, 'Rossi')")
        Dim frm = Apri(Of FRM_Anagrafica)("Archivi")
        Scelta("Rossi")
        Esegui(frm, "ListaAnagrafiche")
        Esegui(frm, "Nuovo")
        Scrivi(frm, "TXT_Nominativo", "Bianchi")
        Esegui(frm, "Salva")
        Assert.Equal("Rossi,Bianchi", Sql("SELECT group_concat(Nominativo) FROM (SELECT Nominativo FROM Anagrafiche ORDER BY CodAnagrafica)"))
    End Sub

    <Fact>
    Public Sub AnagraficaRifiutaUnaDataNonValida()
        Dim frm = Apri(Of FRM_Anagrafica)("Archivi")
        Esegui(frm, "Nuovo")
        Scrivi(frm, "TXT_Nominativo", "Rossi")
        Scrivi(frm, "TXT_DataNascita", "31/02/2020")
        Esegui(frm, "Salva")
        Assert.Contains(Testo("_FRM_Anagrafica", "AttenzioneinserireDataValida"), Messaggi)
        Assert.Equal(0L, Sql("SELECT count(*) FROM Anagrafiche"))
    End Sub

    <Fact>
    Public Sub AnagraficaApertaPermetteEscMaNonCancella()
        Dim barra = Ctl(Of ToolBar)(Apri(Of FRM_Anagrafica)("Archivi"), "ToolBar1")
        Dim bottone = Function(tag As String) barra.Buttons.Cast(Of ToolBarButton)().First(Function(b) CStr(b.Tag) = tag)
        Assert.True(bottone("Esc").Enabled)
        Assert.False(bottone("Cancella").Enabled)
    End Sub

    <Fact>
    Public Sub AnagraficaNazionalitaScrittaRestaNelSuoCampo()
        Dim frm = Apri(Of FRM_Anagrafica)("Archivi")
        Esegui(frm, "Nuovo")
        Scrivi(frm, "TXT_Nazionalita", "Italiana")
        Esegui(frm, "TXT_Nazionalita_Validated", frm, EventArgs.Empty)
        Assert.Equal("Italiana", Ctl(Of Control)(frm, "TXT_Nazionalita").Text)
        Assert.Equal("", Ctl(Of Control)(frm, "TXT_Documento").Text)
        Assert.Equal("1", Ctl(Of Control)(frm, "TXT_CodNazionalita").Text)
    End Sub

    <Fact>
    Public Sub CategoriaSiSalvaSiModificaESiCancella()
        Dim frm = Apri(Of FRM_CategoriaMerceologica)("Archivi")
        Esegui(frm, "Nuovo")
        Scrivi(frm, "TXT_CategoriaMerceologica", "Bevande")
        Esegui(frm, "Salva")
        Scelta("Bevande")
        Esegui(frm, "Lista")
        Scrivi(frm, "TXT_NoteCategoria", "fresche")
        Esegui(frm, "Salva")
        Assert.Equal("fresche", Sql("SELECT NoteCategoria FROM Categoria_Merceologica WHERE Descrizione_Categoria='Bevande'"))
        Scelta("Bevande")
        Esegui(frm, "Lista")
        Esegui(frm, "Cancella")
        Assert.Equal(0L, Sql("SELECT count(*) FROM Categoria_Merceologica"))
    End Sub

    <Fact>
    Public Sub SottocategoriaSiSalvaSiModificaESiCancella()
        Dim frm = Apri(Of FRM_SottoCategoriaMerceologica)("Archivi")
        Esegui(frm, "Nuovo")
        Scrivi(frm, "TXT_SottoCategoriaMerceologica", "Acqua")
        Esegui(frm, "Salva")
        Scelta("Acqua")
        Esegui(frm, "Lista")
        Scrivi(frm, "TXT_SottoCategoriaMerceologica", "Acqua minerale")
        Esegui(frm, "Modifica")
        Assert.Equal("Acqua minerale", Sql("SELECT Descrizione_SottoCategoria FROM SottoCategoria_Merc"))
        Scelta("Acqua minerale")
        Esegui(frm, "Lista")
        Esegui(frm, "Cancella")
        Assert.Equal(0L, Sql("SELECT count(*) FROM SottoCategoria_Merc"))
    End Sub

    <Fact>
    Public Sub RigheCategoriaDalWizardSiElencanoSiAggiungonoESiRimuovono()
        For Each c In {"Snack", "Bevande"}
            Dim categoria As New CLS_Categoriamerceologica With {.Descrizione_Categoria = c}
            categoria.InserisciCategoriaMerceologica()
            categoria.ChiudiConnessione()
        Next
        Dim sotto As New CLS_SottoCategoriaMerceologica With {.Descrizione_SottoCategoria = "Patatine"}
        sotto.InserisciSottoCategoriaMerceologica()
        sotto.ChiudiConnessione()
        For Each nome In {"Chips", "Chips paprika"}
            Dim art As New CLS_Articoli With {.Descrizione = nome, .RcodCatmerceologica = 1, .RcodSottoCatMerceologica = 1}
            art.InserisciArticolo()
        Next

        Dim frm = Apri(Of FRM_RigheSottocategoria)("Archivi")
        Esegui(frm, "Wizard")
        Assert.Equal(1L, Sql("SELECT count(*) FROM RigheCategoria WHERE RcodCategoria=1 AND RcodSottoCategoria=1"))

        Scelta("Bevande", "Patatine")
        Esegui(frm, "CMD_ListaSUperCategorie_Click", frm, EventArgs.Empty)
        Esegui(frm, "CMD_AggiungiRaggruppamento_Click", frm, EventArgs.Empty)
        Assert.Equal(1L, Sql("SELECT count(*) FROM RigheCategoria WHERE RcodCategoria=2"))

        Scelta("Snack")
        Esegui(frm, "Lista")
        Dim lista = Ctl(Of ListView)(frm, "LST_Raggruppamenti")
        Assert.Equal("Patatine", lista.Items(0).SubItems(1).Text)
        lista.Items(0).Selected = True
        Esegui(frm, "CMD_RimuoviCategoria_Click", frm, EventArgs.Empty)
        Assert.Equal(0L, Sql("SELECT count(*) FROM RigheCategoria WHERE RcodCategoria=1"))
        Assert.Equal(0, lista.Items.Count)
    End Sub

    <Fact>
    Public Sub SupercategoriaSiSalvaConLeSueCategorieSiRiapreESiCancella()
        Dim categoria As New CLS_Categoriamerceologica With {.Descrizione_Categoria = "Bevande"}
        categoria.InserisciCategoriaMerceologica()
        categoria.ChiudiConnessione()
        Dim frm = Apri(Of FRM_Supercategorie)("Archivi")
        Esegui(frm, "Aggiorna")
        Assert.Contains(Testo("_FRM_Supercategorie", "Attenzioneinserirenomesupercategoria"), Messaggi)
        Assert.Equal(0L, Sql("SELECT count(*) FROM Supercategorie"))

        Scrivi(frm, "TXT_Supercategoria", "Alimentari")
        Esegui(frm, "Aggiorna")
        Scelta("Bevande")
        Esegui(frm, "CMD_AggiungiCategoria_Click", frm, EventArgs.Empty)
        Assert.Equal(1L, Sql("SELECT count(*) FROM righeSupercategoria WHERE RCodSupercategoria=" & frm.COdSUpercategoria))
        Dim immagine = IO.Path.Combine(IO.Path.GetTempPath(), "pane.png")
        Using bmp As New Bitmap(4, 4)
            bmp.Save(immagine)
        End Using
        Dialogo = Sub(f)
                      Scrivi(f, "TXT_Immagine", immagine)
                      Esegui(f, "Salva")
                  End Sub
        Esegui(frm, "CMD_Immagine_Click", frm, EventArgs.Empty)
        Esegui(frm, "Aggiorna")
        Assert.Equal("pane.png", Sql("SELECT img FROM Supercategorie"))
        Assert.True(IO.File.Exists(IO.Path.Combine(Application.StartupPath, "ImgCateg", CStr(frm.COdSUpercategoria), "pane.png")))

        Dim riaperta = Apri(Of FRM_Supercategorie)("Archivi")
        Scelta("Alimentari")
        Esegui(riaperta, "Lista")
        Assert.Equal("Bevande", Ctl(Of ListView)(riaperta, "LST_Categorie").Items(0).SubItems(1).Text)
        Esegui(riaperta, "Cancella")
        Assert.Equal(0L, Sql("SELECT count(*) FROM Supercategorie"))
        Assert.Equal(0L, Sql("SELECT count(*) FROM righeSupercategoria"))
    End Sub

    <Fact>
    Public Sub TipologiaSiSalvaSiModificaESiCancella()
        Dim frm = Apri(Of FRM_Tipologie)("Archivi")
        Esegui(frm, "Nuovo")
        Scrivi(frm, "TXT_Tipologia", "Rosso")
        Esegui(frm, "Salva")
        ' saved once: Salva waits for Nuovo or the list, so a second press stores no copy
        Assert.False(Ctl(Of ToolBar)(frm, "ToolBar1").Buttons(1).Enabled)
        Scelta("Rosso")
        Esegui(frm, "Lista")
        Scrivi(frm, "TXT_Tipologia", "Rosso scuro")
        Esegui(frm, "Salva")
        Assert.Equal("Rosso scuro", Sql("SELECT DescTipologia FROM Tipologie"))
        Esegui(frm, "Cancella")
        Assert.Equal(0L, Sql("SELECT count(*) FROM Tipologie"))
    End Sub

    <Fact>
    Public Sub ProdottiCorrelatiSiAggiungonoSiElencanoESiRimuovono()
        For Each nome In {"Chips", "Acqua", "Birra"}
            Dim art As New CLS_Articoli With {.Descrizione = nome}
            art.InserisciArticolo()
        Next
        Dim frm = Apri(Of FRM_ProdottiCorrelati)("Archivi")
        Scelta("Chips", "Acqua", "Birra")
        Esegui(frm, "Lista")
        Esegui(frm, "CMD_AggiungiCategoria_Click", frm, EventArgs.Empty)
        Esegui(frm, "CMD_AggiungiCategoria_Click", frm, EventArgs.Empty)
        Assert.Equal(2L, Sql("SELECT count(*) FROM ProdottiCorrelati WHERE Rcodarticolo=1"))

        Dim lista = Ctl(Of ListView)(frm, "LST_Articoli")
        lista.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(1).Text = "Birra").Selected = True
        Esegui(frm, "CMD_RimuoviCategoria_Click", frm, EventArgs.Empty)
        Scelta("Chips")
        Esegui(frm, "Lista")
        Assert.Equal({"Acqua"}, lista.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text))
        Esegui(frm, "Cancella")
        Assert.Equal(0L, Sql("SELECT count(*) FROM ProdottiCorrelati"))
    End Sub

    <Fact>
    Public Sub PosizioneSenzaDescrizioneNonSiSalvaPoiSiSalvaModificaECancella()
        Dim frm = Apri(Of FRM_PosizioneMagazzino)("Archivi")
        Esegui(frm, "Salva")
        Assert.Contains(Testo("_FRM_PosizioneMagazzino", "AttenzioneInserireDescrizionePosizione"), Messaggi)
        Assert.Equal(0L, Sql("SELECT count(*) FROM PosizioneMagazzino"))

        Scrivi(frm, "TXT_PosizioneMagazzino", "Scaffale A")
        Esegui(frm, "Salva")
        Scelta("Scaffale A")
        Esegui(frm, "Lista")
        Scrivi(frm, "TXT_NotePosizione", "piano terra")
        Esegui(frm, "Salva")
        Assert.Equal("piano terra", Sql("SELECT NotePosizione FROM PosizioneMagazzino"))
        Scelta("Scaffale A")
        Esegui(frm, "Lista")
        Esegui(frm, "Cancella")
        Assert.Equal(0L, Sql("SELECT count(*) FROM PosizioneMagazzino"))
    End Sub

    <Fact>
    Public Sub LocalitaDallaListaSiModificaTenendoLaProvincia()
        Dim frm = Apri(Of FRM_Localita)("Archivi")
        Esegui(frm, "Nuovo")
        Scrivi(frm, "TXT_Localita", "Monza")
        Scrivi(frm, "TXT_Cap", "20900")
        Scelta("Milano")
        Esegui(frm, "CMD_Localita_Click", frm, EventArgs.Empty)
        Esegui(frm, "Salva")

        Scelta("20900")
        Esegui(frm, "Lista")
        Scrivi(frm, "TXT_Cap", "20901")
        Esegui(frm, "Modifica")
        Assert.Equal("Milano", Sql("SELECT Provincia FROM Comuni JOIN Province USING (ProvinciaID) WHERE Comune='Monza' AND CAP='20901'"))

        Scelta("20901")
        Esegui(frm, "Lista")
        Esegui(frm, "Cancella")
        Assert.Equal(0L, Sql("SELECT count(*) FROM Comuni WHERE Comune='Monza'"))
    End Sub

    <Fact>
    Public Sub ModalitaPagamentoRifiutaGiorniNonNumericiPoiSiSalvaModificaECancella()
        Dim frm = Apri(Of FRM_ModalitaPagamento)("Archivi")
        Scrivi(frm, "TXT_ModalitaPagamento", "Bonifico")
        Scrivi(frm, "TXT_GiorniRitardo", "trenta")
        Esegui(frm, "Salva")
        Assert.Contains(Testo("_FRM_ModalitaPagamento", "AttenzioneinserirevalorenumericopergiorniRitardo"), Messaggi)
        Assert.Equal(0L, Sql("SELECT count(*) FROM ModalitaPagamento"))

        Scrivi(frm, "TXT_GiorniRitardo", "30")
        Esegui(frm, "Salva")
        Scelta("Bonifico")
        Esegui(frm, "Lista")
        Scrivi(frm, "TXT_GiorniRitardo", "60")
        Esegui(frm, "Salva")
        Assert.Equal(60L, Sql("SELECT GiorniRitardo FROM ModalitaPagamento"))
        Scelta("Bonifico")
        Esegui(frm, "Lista")
        Esegui(frm, "Cancella")
        Assert.Equal(0L, Sql("SELECT count(*) FROM ModalitaPagamento"))
    End Sub

    <Fact>
    Public Sub QualificaRifiutaImportoNonNumericoPoiSiSalvaModificaECancella()
        Dim frm = Apri(Of FRM_Qualifica)("Archivi")
        Esegui(frm, "Nuovo")
        Scrivi(frm, "TXT_Descrizione", "Magazziniere")
        Scrivi(frm, "TXT_ImportoOra", "dodici")
        Esegui(frm, "Salva")
        Assert.Contains(Testo("_FRM_Qualifica", "AttenzioneinserireValoreNumericoperImportoOra"), Messaggi)
        Assert.Equal(0L, Sql("SELECT count(*) FROM Qualifiche"))

        Scrivi(frm, "TXT_ImportoOra", "12,50")
        Esegui(frm, "Salva")
        Assert.Equal(12.5, Sql("SELECT ImportoOra FROM Qualifiche"))
        Scelta("Magazziniere")
        Esegui(frm, "Lista")
        Scrivi(frm, "TXT_ImportoOra", "13,75")
        Esegui(frm, "Modifica")
        Assert.Equal(13.75, Sql("SELECT ImportoOra FROM Qualifiche"))
        Scelta("Magazziniere")
        Esegui(frm, "Lista")
        Esegui(frm, "Cancella")
        Assert.Equal(0L, Sql("SELECT count(*) FROM Qualifiche"))
    End Sub

    <Fact>
    Public Sub PedaneDallaListaSiAggiungonoSiModificanoESiCancellano()
        Dim lista = Apri(Of FRM_ListaPedane)("Archivi")
        Dim elenco = Ctl(Of ListView)(lista, "ListView1")
        Dialogo = Sub(f)
                      Scrivi(f, "TXT_Descrizione", "EUR")
                      Scrivi(f, "TXT_Giacenza", "100")
                      Esegui(f, "Salva")
                  End Sub
        Esegui(lista, "Nuovo")
        Assert.Equal("EUR", elenco.Items(0).SubItems(1).Text)

        Dim giacenza As String = Nothing
        elenco.Items(0).Selected = True
        Dialogo = Sub(f)
                      giacenza = Ctl(Of TextBox)(f, "TXT_Giacenza").Text
                      Scrivi(f, "TXT_Giacenza", "120")
                      Esegui(f, "Salva")
                  End Sub
        Esegui(lista, "ListView1_Click", elenco, EventArgs.Empty)
        Assert.Equal("100", giacenza)
        Assert.Equal(120.0, Sql("SELECT Giacenza FROM Pedane"))

        elenco.Items(0).Selected = True
        Dialogo = Sub(f) Esegui(f, "Cancella")
        Esegui(lista, "ListView1_Click", elenco, EventArgs.Empty)
        Assert.Equal(0L, Sql("SELECT count(*) FROM Pedane"))
        Assert.Equal(0, elenco.Items.Count)
    End Sub

End Class
