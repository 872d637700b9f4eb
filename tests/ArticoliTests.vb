Imports Magazzino
Imports Xunit

''' <summary>The article screen (Archivi → Articoli) on a fresh database with a second warehouse, a category and two tipologie.</summary>
Public Class ArticoliTests
    Implements IDisposable

    Public Sub New()
        BaseDati.Nuova()
        Sql("INSERT INTO Magazzino (Descrizione) VALUES ('Nord'); INSERT INTO Categoria_Merceologica (Descrizione_Categoria) VALUES ('Ferramenta');" &
            "INSERT INTO Tipologie (DescTipologia) VALUES ('Rosso'), ('Blu')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ChiudiTutto()
    End Sub

    ''' <summary>Runs the routine answering Yes to its message boxes (their texts returned) and picking voce in its list.</summary>
    Private Shared Function Premi(f As Form, routine As String, Optional voce As String = Nothing) As List(Of String)
        Return Rispondi(Sub() Esegui(f, routine, If(routine.EndsWith("_Click"), New Object() {Nothing, EventArgs.Empty}, Nothing)),
                        Sub(w) If TypeOf w Is FRM_Lista Then Scegli(voce)(w) Else w.DialogResult = DialogResult.Yes)
    End Function

    <Fact>
    Public Sub ArticoloCreatoRitrovatoDallaListaModificatoECancellato()
        Dim f = Apri(Of FRM_Articoli)("Archivi")
        Esegui(f, "Nuovo")
        Ctl(Of TextBox)(f, "TXT_Descrizione").Text = "Vite in ottone"
        Premi(f, "CMD_ListaMagazzini_Click", "Nord")
        Premi(f, "CMD_CategoriaMerceologica_Click", "Ferramenta")
        Ctl(Of TextBox)(f, "TXT_PrezzoAcquisto").Text = "10"
        Ctl(Of TextBox)(f, "TXT_RicaricoBase").Text = "30"
        Ctl(Of TextBox)(f, "TXT_Listino1").Text = "13"
        Ctl(Of TextBox)(f, "TXT_Listino2").Text = "12,5"
        Ctl(Of TabControl)(f, "TabControl1").SelectTab("TAB_Tipologie")
        Ctl(Of ListView)(f, "LST_TipologieEsistenti").Items(1).Selected = True
        Esegui(f, "CMD_ADDTipologia_Click", Nothing, EventArgs.Empty)
        Premi(f, "Salva")
        Assert.Equal("Vite in ottone|2|1|13.0|13.0|12.5", Sql("SELECT Descrizione||'|'||RcodMagazzino||'|'||RcodCatMerceologica||'|'||PrezzoVendita||'|'||Listino1||'|'||Listino2 FROM Articoli"))
        Assert.Equal(1L, Sql("SELECT RcodTipologia FROM TipologieRighe"))
        Assert.Equal(2L, Sql("SELECT count(*) FROM Giacenze WHERE RcodTipologia = 1"))

        Premi(f, "Lista", "Vite in ottone")
        Assert.Equal("Nord", Ctl(Of TextBox)(f, "TXT_Magazzino").Text)
        Assert.Equal("12,5", Ctl(Of TextBox)(f, "TXT_Listino2").Text)
        Assert.Equal("Rosso", Ctl(Of ListView)(f, "LST_TipologieAssegniate").Items(0).SubItems(1).Text)
        Ctl(Of TextBox)(f, "TXT_Descrizione").Text = "Vite in ottone 4mm"
        Premi(f, "Salva")
        Assert.Equal("Vite in ottone 4mm", Sql("SELECT Descrizione FROM Articoli"))

        ' after Nuovo a part of the description finds the article
        Esegui(f, "Nuovo")
        Ctl(Of TextBox)(f, "TXT_Descrizione").Text = "ottone"
        Premi(f, "Lista", "Vite in ottone 4mm")
        Premi(f, "Cancella")
        Assert.Equal(0L, Sql("SELECT count(*) FROM Articoli"))
    End Sub

    <Fact>
    Public Sub ImmagineAggiuntaScrittaMostrataECancellata()
        Dim cartella = IO.Path.Combine(IO.Path.GetTempPath(), "FotoArticoli")
        IO.Directory.CreateDirectory(cartella)
        Using bmp As New Bitmap(800, 400)
            bmp.Save(IO.Path.Combine(cartella, "vite.jpg"), Imaging.ImageFormat.Jpeg)
        End Using
        Dim f = Apri(Of FRM_Articoli)("Archivi")
        Esegui(f, "Nuovo")
        Ctl(Of TextBox)(f, "TXT_Descrizione").Text = "Vite"
        Premi(f, "Salva")
        Premi(f, "Lista", "Vite")
        Ctl(Of TabControl)(f, "TabControl1").SelectTab("Tab_Immagini")
        Dim barra = Ctl(Of ToolBar)(f, "TBL_Immagini")
        Dim pulsante = Sub(tag As String, risposta As Action(Of Form)) Rispondi(Sub() Esegui(f, "TBL_Immagini_ButtonClick", barra,
            New ToolBarButtonClickEventArgs(barra.Buttons.Cast(Of ToolBarButton).First(Function(b) Equals(b.Tag, tag)))), risposta)
        ' The chooser gives the file as "folder\name", as on Windows.
        pulsante("Nuovo", Sub(w)
                              Ctl(Of TextBox)(w, "TXT_Immagine").Text = cartella & "\vite.jpg"
                              Esegui(w, "Salva")
                          End Sub)
        Dim codice = Sql("SELECT CodArticolo FROM Articoli")
        Dim percorso = IO.Path.Combine(Application.StartupPath, "ImgArt", CStr(codice))
        Using maxi = Image.FromFile(IO.Path.Combine(percorso, "vite.jpg")), mini = Image.FromFile(IO.Path.Combine(percorso, "mini_vite.jpg"))
            Assert.Equal({600, 300, 100, 50}, {maxi.Width, maxi.Height, mini.Width, mini.Height})
        End Using
        Assert.Equal("vite.jpg|mini_vite.jpg", Sql("SELECT immagineMaxi||'|'||ImmagineMini FROM ImmaginiArticoli WHERE RcodArticolo = " & codice))

        Dim lista = Ctl(Of ListView)(f, "LST_Immagini"), foto = Ctl(Of PictureBox)(f, "IMG_Articolo")
        lista.Items(0).Selected = True
        Dim limite = Now.AddSeconds(10)
        Do While foto.Image.Width <> 600 AndAlso Now < limite
            Application.DoEvents()
        Loop
        Assert.Equal(600, foto.Image.Width)
        pulsante("Cancella", Nothing)
        Assert.Equal(0L, Sql("SELECT count(*) FROM ImmaginiArticoli"))
        Assert.Equal(0, lista.Items.Count)
    End Sub

    <Fact>
    Public Sub LaFornituraModificataTieneLoSconto()
        Dim f = Apri(Of FRM_Articoli)("Archivi")
        Esegui(f, "Nuovo")
        Ctl(Of TextBox)(f, "TXT_Descrizione").Text = "Vite"
        Premi(f, "Salva")
        Sql("INSERT INTO Anagrafiche (CodAnagrafica, Nominativo, Fornitore) VALUES (5, 'Fornitore Neri', 1), (6, 'Fornitore Gialli', 1);" &
            "INSERT INTO Forniture (RcodArticolo, RcodFornitore, Prezzo, Sconto) SELECT CodArticolo, 5, 2, 10 FROM Articoli")
        Premi(f, "Lista", "Vite")
        Ctl(Of TabControl)(f, "TabControl1").SelectTab("TabForniture")
        Ctl(Of ListView)(f, "ListView1").Items(0).Selected = True
        Dim barra = Ctl(Of ToolBar)(f, "ToolBar_Fornitori")
        Rispondi(Sub() Esegui(f, "ToolBar_Fornitori_ButtonClick", barra, New ToolBarButtonClickEventArgs(barra.Buttons.Cast(Of ToolBarButton).First(Function(b) Equals(b.Tag, "Modifica")))),
                 Scegli("Fornitore Gialli"))
        Assert.Equal("6|10.0", Sql("SELECT RcodFornitore||'|'||ifnull(Sconto, 'Null') FROM Forniture")) ' cambia il fornitore, lo sconto resta
    End Sub

    <Fact>
    Public Sub SenzaDescrizioneNonSalva()
        Dim f = Apri(Of FRM_Articoli)("Archivi")
        Esegui(f, "Nuovo")
        Assert.Equal({"Attenzione, inserire la descrizione"}, Premi(f, "Salva"))
        Assert.Equal(0L, Sql("SELECT count(*) FROM Articoli"))
    End Sub

    <Fact>
    Public Sub ListinoNonNumericoNonSalva()
        Dim f = Apri(Of FRM_Articoli)("Archivi")
        Esegui(f, "Nuovo")
        Ctl(Of TextBox)(f, "TXT_Descrizione").Text = "Dado"
        Ctl(Of TextBox)(f, "TXT_Listino1").Text = "10"
        Rispondi(Sub() Ctl(Of TextBox)(f, "TXT_Listino2").Text = "dieci")
        Assert.Equal({"Attenzione, il listino 2 non è di tipo numerico"}, Premi(f, "Salva"))
        Assert.Equal(0L, Sql("SELECT count(*) FROM Articoli"))
    End Sub
End Class
