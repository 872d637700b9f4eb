Imports System.Reflection
Imports Magazzino
Imports Xunit

''' <summary>The archive screens of the main window (Archivi), each run through its own form on a fresh database.</summary>
Public Class ArchiviTests
    Implements IDisposable

    ' Every message box the program shows is answered Yes (OK where it only informs) and its text kept;
    ' a list dialog (FRM_Lista, FRM_ListaArticoli) gets the row of the next of Scelte picked (first or second column),
    ' the image chooser the file in Immagine.
    Private ReadOnly Messaggi As New List(Of String)
    Private ReadOnly Scelte As New Queue(Of String)
    Private Immagine As String
    Private WithEvents Orologio As New System.Windows.Forms.Timer With {.Interval = 20}
    Private ReadOnly Aperte As New List(Of Form)

    Public Sub New()
        BaseDati.Nuova()
        Orologio.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Orologio.Stop()
        For Each f In Aperte
            f.Dispose()
        Next
    End Sub

    Private Sub Orologio_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Orologio.Tick
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible).ToList()
            If f.GetType().Name = "MessageBoxForm" Then
                Messaggi.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.DialogResult = DialogResult.Yes
            ElseIf (TypeOf f Is FRM_Lista OrElse TypeOf f Is FRM_ListaArticoli) AndAlso Scelte.Count > 0 Then
                Dim voce = CType(Campo(f, "ListView1"), ListView).Items.Cast(Of ListViewItem)().FirstOrDefault(Function(i) i.Text = Scelte.Peek() OrElse i.SubItems(1).Text = Scelte.Peek())
                If voce Is Nothing Then Continue For
                Scelte.Dequeue()
                voce.Selected = True
                Esegui(f, "SelezionaVoce")
            ElseIf TypeOf f Is FRM_OpenFileDialogImg AndAlso Immagine IsNot Nothing Then
                Scrivi(f, "TXT_Immagine", Immagine)
                Immagine = Nothing
                Esegui(f, "Salva")
            End If
        Next
    End Sub

    ''' <summary>A string of the program's resource tables (its messages).</summary>
    Private Shared Function Testo(ByVal tabella As String, ByVal chiave As String) As String
        Return New Resources.ResourceManager("Magazzino." & tabella, GetType(CLS_Articoli).Assembly).GetString(chiave)
    End Function

    ''' <summary>Opens the screen as the main window does (Show), so its Load runs.</summary>
    Private Function Apri(Of T As {Form, New})(Optional ByVal prima As Action(Of T) = Nothing) As T
        Dim frm As New T
        If prima IsNot Nothing Then prima(frm)
        frm.Show()
        Aperte.Add(frm)
        Return frm
    End Function

    Private Shared Function Campo(ByVal frm As Form, ByVal nome As String) As Control
        Return frm.Controls.Find(nome, True)(0)
    End Function

    Private Shared Sub Scrivi(ByVal frm As Form, ByVal nome As String, ByVal testo As String)
        Campo(frm, nome).Text = testo
    End Sub

    ''' <summary>Runs one of the form's own routines (what its toolbar button or handler calls).</summary>
    Private Shared Sub Esegui(ByVal frm As Form, ByVal routine As String, ByVal ParamArray argomenti() As Object)
        frm.GetType().GetMethod(routine, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, If(argomenti.Length = 0, Nothing, argomenti))
    End Sub

    Private Sub Scegli(ByVal ParamArray righe() As String)
        For Each r In righe
            Scelte.Enqueue(r)
        Next
    End Sub

    <Fact>
    Public Sub AnagraficaNuovaSiSalvaSiRiprendeDallaListaSiModificaESiCancella()
        Dim frm = Apri(Of FRM_Anagrafica)()
        Esegui(frm, "Nuovo")
        Scrivi(frm, "TXT_Nominativo", "Rossi")
        Scrivi(frm, "TXT_DataNascita", "12/05/1975")
        Scrivi(frm, "TXT_Sconto", "5,5")
        Esegui(frm, "Salva")
        Assert.Equal(#5/12/1975#, CDate(Sql("SELECT DataNascita FROM Anagrafiche WHERE Nominativo='Rossi'")))
        Assert.Equal(5.5, Sql("SELECT Sconto FROM Anagrafiche"))

        Scegli("Rossi")
        Esegui(frm, "ListaAnagrafiche")
        Assert.Equal("12/05/1975", Campo(frm, "TXT_DataNascita").Text)
        Scrivi(frm, "TXT_Nominativo", "Rossi Mario")
        Esegui(frm, "Salva")
        Assert.Equal("Rossi Mario", Sql("SELECT Nominativo FROM Anagrafiche"))

        Scegli("Rossi Mario")
        Esegui(frm, "ListaAnagrafiche")
        Esegui(frm, "CancellaCliente")
        Assert.Equal(0L, Sql("SELECT count(*) FROM Anagrafiche"))
    End Sub

    <Fact>
    Public Sub AnagraficaRifiutaUnaDataNonValida()
        Dim frm = Apri(Of FRM_Anagrafica)()
        Esegui(frm, "Nuovo")
        Scrivi(frm, "TXT_Nominativo", "Rossi")
        Scrivi(frm, "TXT_DataNascita", "31/02/2020")
        Esegui(frm, "Salva")
        Assert.Contains(Testo("_FRM_Anagrafica", "AttenzioneinserireDataValida"), Messaggi)
        Assert.Equal(0L, Sql("SELECT count(*) FROM Anagrafiche"))
    End Sub

    <Fact>
    Public Sub AnagraficaApertaPermetteEscMaNonCancella()
        Dim barra = CType(Campo(Apri(Of FRM_Anagrafica)(), "ToolBar1"), ToolBar)
        Dim bottone = Function(tag As String) barra.Buttons.Cast(Of ToolBarButton)().First(Function(b) CStr(b.Tag) = tag)
        Assert.True(bottone("Esc").Enabled)
        Assert.False(bottone("Cancella").Enabled)
    End Sub

    <Fact>
    Public Sub AnagraficaNazionalitaScrittaRestaNelSuoCampo()
        Dim frm = Apri(Of FRM_Anagrafica)()
        Esegui(frm, "Nuovo")
        Scrivi(frm, "TXT_Nazionalita", "Italiana")
        Esegui(frm, "TXT_Nazionalita_Validated", frm, EventArgs.Empty)
        Assert.Equal("Italiana", Campo(frm, "TXT_Nazionalita").Text)
        Assert.Equal("", Campo(frm, "TXT_Documento").Text)
    End Sub

    <Fact>
    Public Sub CategoriaSiSalvaSiModificaESiCancella()
        Dim frm = Apri(Of FRM_CategoriaMerceologica)()
        Esegui(frm, "Nuovo")
        Scrivi(frm, "TXT_CategoriaMerceologica", "Bevande")
        Esegui(frm, "Salva")
        Scegli("Bevande")
        Esegui(frm, "Lista")
        Scrivi(frm, "TXT_NoteCategoria", "fresche")
        Esegui(frm, "Salva")
        Assert.Equal("fresche", Sql("SELECT NoteCategoria FROM Categoria_Merceologica WHERE Descrizione_Categoria='Bevande'"))
        Scegli("Bevande")
        Esegui(frm, "Lista")
        Esegui(frm, "Cancella")
        Assert.Equal(0L, Sql("SELECT count(*) FROM Categoria_Merceologica"))
    End Sub

    <Fact>
    Public Sub SottocategoriaSiSalvaSiModificaESiCancella()
        Dim frm = Apri(Of FRM_SottoCategoriaMerceologica)()
        Esegui(frm, "Nuovo")
        Scrivi(frm, "TXT_SottoCategoriaMerceologica", "Acqua")
        Esegui(frm, "Salva")
        Scegli("Acqua")
        Esegui(frm, "Lista")
        Scrivi(frm, "TXT_SottoCategoriaMerceologica", "Acqua minerale")
        Esegui(frm, "Modifica")
        Assert.Equal("Acqua minerale", Sql("SELECT Descrizione_SottoCategoria FROM SottoCategoria_Merc"))
        Scegli("Acqua minerale")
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

        Dim frm = Apri(Of FRM_RigheSottocategoria)()
        Esegui(frm, "Wizard")
        Assert.Equal(1L, Sql("SELECT count(*) FROM RigheCategoria WHERE RcodCategoria=1 AND RcodSottoCategoria=1"))

        Scegli("Bevande", "Patatine")
        Esegui(frm, "CMD_ListaSUperCategorie_Click", frm, EventArgs.Empty)
        Esegui(frm, "CMD_AggiungiRaggruppamento_Click", frm, EventArgs.Empty)
        Assert.Equal(1L, Sql("SELECT count(*) FROM RigheCategoria WHERE RcodCategoria=2"))

        Scegli("Snack")
        Esegui(frm, "Lista")
        Dim lista = CType(Campo(frm, "LST_Raggruppamenti"), ListView)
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
        Dim frm = Apri(Of FRM_Supercategorie)()
        Esegui(frm, "Aggiorna")
        Assert.Contains(Testo("_FRM_Supercategorie", "Attenzioneinserirenomesupercategoria"), Messaggi)
        Assert.Equal(0L, Sql("SELECT count(*) FROM Supercategorie"))

        Scrivi(frm, "TXT_Supercategoria", "Alimentari")
        Esegui(frm, "Aggiorna")
        Scegli("Bevande")
        Esegui(frm, "CMD_AggiungiCategoria_Click", frm, EventArgs.Empty)
        Assert.Equal(1L, Sql("SELECT count(*) FROM righeSupercategoria WHERE RCodSupercategoria=" & frm.COdSUpercategoria))
        Immagine = IO.Path.Combine(IO.Path.GetTempPath(), "pane.png")
        Using bmp As New Bitmap(4, 4)
            bmp.Save(Immagine)
        End Using
        Esegui(frm, "CMD_Immagine_Click", frm, EventArgs.Empty)
        Esegui(frm, "Aggiorna")
        Assert.Equal("pane.png", Sql("SELECT img FROM Supercategorie"))
        Assert.True(IO.File.Exists(IO.Path.Combine(Application.StartupPath, "ImgCateg", CStr(frm.COdSUpercategoria), "pane.png")))

        Dim riaperta = Apri(Of FRM_Supercategorie)()
        Scegli("Alimentari")
        Esegui(riaperta, "Lista")
        Assert.Equal("Bevande", CType(Campo(riaperta, "LST_Categorie"), ListView).Items(0).SubItems(1).Text)
        Esegui(riaperta, "Cancella")
        Assert.Equal(0L, Sql("SELECT count(*) FROM Supercategorie"))
        Assert.Equal(0L, Sql("SELECT count(*) FROM righeSupercategoria"))
    End Sub

    <Fact>
    Public Sub TipologiaSiSalvaSiModificaESiCancella()
        Dim frm = Apri(Of FRM_Tipologie)()
        Esegui(frm, "Nuovo")
        Scrivi(frm, "TXT_Tipologia", "Rosso")
        Esegui(frm, "Salva")
        Scegli("Rosso")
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
        ' the article list also reads the folder of the second database from Impostazioni.inf beside the program
        Dim inf = IO.Path.Combine(Application.StartupPath, "Impostazioni.inf")
        If Not IO.File.Exists(inf) Then IO.File.WriteAllText(inf, "Nero" & vbCrLf)
        Dim frm = Apri(Of FRM_ProdottiCorrelati)()
        Scegli("Chips", "Acqua", "Birra")
        Esegui(frm, "Lista")
        Esegui(frm, "CMD_AggiungiCategoria_Click", frm, EventArgs.Empty)
        Esegui(frm, "CMD_AggiungiCategoria_Click", frm, EventArgs.Empty)
        Assert.Equal(2L, Sql("SELECT count(*) FROM ProdottiCorrelati WHERE Rcodarticolo=1"))

        Dim lista = CType(Campo(frm, "LST_Articoli"), ListView)
        lista.Items.Cast(Of ListViewItem)().First(Function(i) i.SubItems(1).Text = "Birra").Selected = True
        Esegui(frm, "CMD_RimuoviCategoria_Click", frm, EventArgs.Empty)
        Scegli("Chips")
        Esegui(frm, "Lista")
        Assert.Equal({"Acqua"}, lista.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(1).Text))
        Esegui(frm, "Cancella")
        Assert.Equal(0L, Sql("SELECT count(*) FROM ProdottiCorrelati"))
    End Sub

    <Fact>
    Public Sub PosizioneSenzaDescrizioneNonSiSalvaPoiSiSalvaModificaECancella()
        Dim frm = Apri(Of FRM_PosizioneMagazzino)()
        Esegui(frm, "Salva")
        Assert.Contains(Testo("_FRM_PosizioneMagazzino", "AttenzioneInserireDescrizionePosizione"), Messaggi)
        Assert.Equal(0L, Sql("SELECT count(*) FROM PosizioneMagazzino"))

        Scrivi(frm, "TXT_PosizioneMagazzino", "Scaffale A")
        Esegui(frm, "Salva")
        Scegli("Scaffale A")
        Esegui(frm, "Lista")
        Scrivi(frm, "TXT_NotePosizione", "piano terra")
        Esegui(frm, "Salva")
        Assert.Equal("piano terra", Sql("SELECT NotePosizione FROM PosizioneMagazzino"))
        Scegli("Scaffale A")
        Esegui(frm, "Lista")
        Esegui(frm, "Cancella")
        Assert.Equal(0L, Sql("SELECT count(*) FROM PosizioneMagazzino"))
    End Sub

    <Fact>
    Public Sub LocalitaDallaListaSiModificaTenendoLaProvincia()
        Dim frm = Apri(Of FRM_Localita)()
        Esegui(frm, "Nuovo")
        Scrivi(frm, "TXT_Localita", "Monza")
        Scrivi(frm, "TXT_Cap", "20900")
        Scegli("Milano")
        Esegui(frm, "CMD_Localita_Click", frm, EventArgs.Empty)
        Esegui(frm, "Salva")

        Scegli("20900")
        Esegui(frm, "Lista")
        Scrivi(frm, "TXT_Cap", "20901")
        Esegui(frm, "Modifica")
        Assert.Equal("Milano", Sql("SELECT Provincia FROM Comuni JOIN Province USING (ProvinciaID) WHERE Comune='Monza' AND CAP='20901'"))

        Scegli("20901")
        Esegui(frm, "Lista")
        Esegui(frm, "Cancella")
        Assert.Equal(0L, Sql("SELECT count(*) FROM Comuni WHERE Comune='Monza'"))
    End Sub

    <Fact>
    Public Sub ModalitaPagamentoRifiutaGiorniNonNumericiPoiSiSalvaModificaECancella()
        Dim frm = Apri(Of FRM_ModalitaPagamento)()
        Scrivi(frm, "TXT_ModalitaPagamento", "Bonifico")
        Scrivi(frm, "TXT_GiorniRitardo", "trenta")
        Esegui(frm, "Salva")
        Assert.Contains(Testo("_FRM_ModalitaPagamento", "AttenzioneinserirevalorenumericopergiorniRitardo"), Messaggi)
        Assert.Equal(0L, Sql("SELECT count(*) FROM ModalitaPagamento"))

        Scrivi(frm, "TXT_GiorniRitardo", "30")
        Esegui(frm, "Salva")
        Scegli("Bonifico")
        Esegui(frm, "Lista")
        Scrivi(frm, "TXT_GiorniRitardo", "60")
        Esegui(frm, "Salva")
        Assert.Equal(60L, Sql("SELECT GiorniRitardo FROM ModalitaPagamento"))
        Scegli("Bonifico")
        Esegui(frm, "Lista")
        Esegui(frm, "Cancella")
        Assert.Equal(0L, Sql("SELECT count(*) FROM ModalitaPagamento"))
    End Sub

    <Fact>
    Public Sub QualificaRifiutaImportoNonNumericoPoiSiSalvaModificaECancella()
        Dim frm = Apri(Of FRM_Qualifica)()
        Esegui(frm, "Nuovo")
        Scrivi(frm, "TXT_Descrizione", "Magazziniere")
        Scrivi(frm, "TXT_ImportoOra", "dodici")
        Esegui(frm, "Salva")
        Assert.Contains(Testo("_FRM_Qualifica", "AttenzioneinserireValoreNumericoperImportoOra"), Messaggi)
        Assert.Equal(0L, Sql("SELECT count(*) FROM Qualifiche"))

        Scrivi(frm, "TXT_ImportoOra", "12,50")
        Esegui(frm, "Salva")
        Assert.Equal(12.5, Sql("SELECT ImportoOra FROM Qualifiche"))
        Scegli("Magazziniere")
        Esegui(frm, "Lista")
        Scrivi(frm, "TXT_ImportoOra", "13,75")
        Esegui(frm, "Modifica")
        Assert.Equal(13.75, Sql("SELECT ImportoOra FROM Qualifiche"))
        Scegli("Magazziniere")
        Esegui(frm, "Lista")
        Esegui(frm, "Cancella")
        Assert.Equal(0L, Sql("SELECT count(*) FROM Qualifiche"))
    End Sub

    <Fact>
    Public Sub PedanaDallaListaSiSalvaSiModificaESiCancella()
        Dim nuova = Apri(Of FRM_Pedane)()
        Scrivi(nuova, "TXT_Descrizione", "EUR")
        Scrivi(nuova, "TXT_Giacenza", "100")
        Esegui(nuova, "Salva")
        Assert.Equal(DialogResult.OK, nuova.DialogResult)
        Dim elenco = CType(Campo(Apri(Of FRM_ListaPedane)(), "ListView1"), ListView)
        Assert.Equal("EUR", elenco.Items(0).SubItems(1).Text)

        ' a click on the row opens FRM_Pedane on that pallet, as FRM_ListaPedane does
        Dim cod = CLng(elenco.Items(0).Text)
        Dim scelta = Apri(Of FRM_Pedane)(Sub(f) f.CodPedana = cod)
        Assert.Equal("100", Campo(scelta, "TXT_Giacenza").Text)
        Scrivi(scelta, "TXT_Giacenza", "120")
        Esegui(scelta, "Salva")
        Assert.Equal(120.0, Sql("SELECT Giacenza FROM Pedane"))
        Esegui(Apri(Of FRM_Pedane)(Sub(f) f.CodPedana = cod), "Cancella")
        Assert.Equal(0L, Sql("SELECT count(*) FROM Pedane"))
    End Sub

End Class
