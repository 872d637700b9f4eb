Imports System.Drawing.Printing
Imports System.IO
Imports System.Reflection
Imports Magazzino
Imports Xunit

''' <summary>The shared dialogs the screens open: the print preview of a list and its header, the article picker,
''' the filters of a list, a list sorted by the clicked column, the image chooser.</summary>
Public Class DialoghiTests
    Implements IDisposable

    Public Sub New()
        BaseDati.Nuova()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ChiudiTutto()
    End Sub

    Private Shared Function Articolo(descrizione As String) As Long
        Return New CLS_Articoli With {.Descrizione = descrizione, .RcodMagazzino = 1, .Iva = 22}.InserisciArticolo()
    End Function

    <Fact>
    Public Sub LaStampaDiUnaListaNeImpaginaLeRighe()
        BaseDati.Sql("WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 120) INSERT INTO Pedane (Descrizione, Giacenza) SELECT 'Pedana ' || i, i FROM n")
        Dim f = Apri(Of FRM_ListaPedane)("Archivi")
        Dim righe = 0, titolo = "", pagine = 0
        Rispondi(Sub() Esegui(f, "Stampa"),
                 Sub(w)
                     righe = CType(w, FRM_PrintList).LST.Items.Count
                     titolo = Ctl(Of TextBox)(w, "tbHeader").Text
                     Dim documento = CType(w.GetType.GetProperty("PrintDocument1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(w), PrintDocument)
                     Dim anteprima As New PreviewPrintController
                     documento.PrintController = anteprima
                     documento.Print()
                     pagine = anteprima.GetPreviewPageInfo.Length
                 End Sub)
        Assert.Equal(120, righe)
        Assert.Equal(f.Text, titolo)
        Assert.Equal(3, pagine)
    End Sub

    <Fact>
    Public Sub LIntestazioneScrittaPerInteroSiVedeNellAnteprima()
        Dim f = Apri(Of FRM_ListaPedane)("Archivi")
        Dim disegnata = ""
        Rispondi(Sub() Esegui(f, "Stampa"),
                 Sub(w)
                     Dim titolo = Ctl(Of TextBox)(w, "tbHeader"), anteprima = Ctl(Of PrintPreviewControl)(w, "PrintPreviewControl1")
                     AddHandler anteprima.Document.PrintPage, Sub() disegnata = titolo.Text
                     titolo.Clear()
                     titolo.Focus()
                     ' a key reaches the box only while it holds the focus
                     For Each c In "Pedane in magazzino"
                         If titolo.Focused Then titolo.AppendText(c)
                         Application.DoEvents()
                     Next
                     anteprima.Focus()
                     Application.DoEvents()
                 End Sub)
        Assert.Equal("Pedane in magazzino", disegnata)
    End Sub

    <Fact>
    Public Sub IFiltriDellaListaTengonoLeAnagraficheNeiValoriScritti()
        BaseDati.Sql("INSERT INTO Anagrafiche (Nominativo, Telefono, Citta) VALUES ('Bianchi', '15000', 'Roma'), ('Rossi', '25000', 'Roma'), ('Verdi', '60000', 'Milano')")
        Dim f = Apri(Of FRM_Anagrafica)("Archivi")
        ' each filter on a new list: the column, then the menu boxes filled in; Enter in the last one, as Mono raises it (KeyUp alone)
        Dim Filtra = Function(colonna As Integer, caselle As String(), valori As String()) As String
                         Dim tenute = ""
                         Rispondi(Sub() Esegui(f, "ListaAnagrafiche"),
                                  Sub(w)
                                      CType(w, FRM_Lista).Colonna = colonna
                                      Dim casella As ToolStripTextBox = Nothing
                                      For i = 0 To caselle.Length - 1
                                          casella = CType(w.GetType.GetProperty(caselle(i), BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(w), ToolStripTextBox)
                                          casella.Text = valori(i)
                                      Next
                                      Esegui(casella.TextBox, "OnKeyUp", New KeyEventArgs(Keys.Enter))
                                      tenute = String.Join(",", Ctl(Of ListView)(w, "ListView1").Items.Cast(Of ListViewItem).Select(Function(r) r.SubItems(1).Text))
                                  End Sub)
                         Return tenute
                     End Function
        Assert.Equal("Bianchi,Rossi", Filtra(3, {"TOOL_Da", "TOOL_A"}, {"10000", "30000"}))
        Assert.Equal("Rossi,Verdi", Filtra(3, {"ToolMaggioreDi"}, {"20000"}))
        Assert.Equal("Bianchi,Rossi", Filtra(3, {"Tool_MinoreDi"}, {"30000"}))
        Assert.Equal("Bianchi,Rossi", Filtra(4, {"TOOL_ugualeA"}, {"Roma"}))
    End Sub

    <Fact>
    Public Sub IlCaricoRiceveLArticoloSceltoNellaLista()
        Articolo("Dado")
        Articolo("Vite")
        Dim f = Apri(Of FRM_Carico)("Magazzino")
        Ctl(Of TextBox)(f, "TXT_CodMagazzino").Text = "1"
        Esegui(f, "Salva")
        Rispondi(Sub() Esegui(f, "ListaArticoli", 0), Scegli("Vite"))
        Assert.Equal("Vite", Ctl(Of DataGridView)(f, "DataGridView1").Rows(0).Cells("DG_Descrizione").Value)
    End Sub

    <Fact>
    Public Sub LeGiacenzeSiOrdinanoPerLaColonnaCliccata()
        For Each a In {("Vite", 100), ("Dado", 3), ("Chiodo", 51)}
            BaseDati.Sql("UPDATE Giacenze SET Giacenza=" & a.Item2 & " WHERE RcodArticolo=" & Articolo(a.Item1))
        Next
        Dim f = Apri(Of FRM_Giacenze)("Magazzino")
        Dim lista = Ctl(Of ListView)(f, "ListView1")
        Esegui(f, "ListView1_ColumnClick", lista, New ColumnClickEventArgs(3))
        Assert.Equal({"Dado", "Chiodo", "Vite"}, lista.Items.Cast(Of ListViewItem).Select(Function(v) v.SubItems(1).Text))
    End Sub

    <Fact>
    Public Sub LImmagineDellaCategoriaSiScegliePercorrendoLeCartelle()
        Dim cartella = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        IO.File.WriteAllText(Path.Combine(cartella, "nota.txt"), "")
        Using immagine As New Bitmap(4, 4)
            immagine.Save(Path.Combine(cartella, "rosso.png"))
        End Using
        Dim f = Apri(Of FRM_CategoriaMerceologica)("Archivi")
        Dim trovate As New List(Of String)
        ' the designer hides the image button: its handler is run as a click would
        Rispondi(Sub() Esegui(f, "CMD_ImgCategoria_Click", Nothing, EventArgs.Empty),
                 Sub(w)
                     Dim albero = Ctl(Of VbPowerPack.FolderViewer)(w, "FolderViewer1"), lista = Ctl(Of ListView)(w, "ListView1")
                     albero.CurrentFolder = cartella
                     Esegui(w, "FolderViewer1_NodeClicked", albero, New VbPowerPack.FolderViewerEventArgs)
                     trovate.AddRange(lista.Items.Cast(Of ListViewItem).Select(Function(v) v.Text))
                     lista.Items(0).Selected = True
                     Esegui(w, "Salva")
                 End Sub)
        Directory.Delete(cartella, True)
        Assert.Equal({"rosso.png"}, trovate)
        Assert.Equal("rosso.png", Ctl(Of TextBox)(f, "TXT_Immagine").Text)
        Assert.True(IO.File.Exists(Path.Combine(Application.StartupPath, "ImgMenu", "rosso.png")))
    End Sub
End Class
