Imports System.Reflection
Imports Magazzino
Imports Xunit

''' <summary>Archivi > Ricerca/Modifica Articoli (Form1): an article found through Lista, several chosen by their
''' category and changed at once, a mistake its checks refuse.</summary>
Public Class Form1Tests
    Implements IDisposable

    Public Sub New()
        BaseDati.Nuova()
        BaseDati.Sql("INSERT INTO Categoria_Merceologica (Codice_Categoria, Descrizione_Categoria) VALUES (1, 'Ferramenta'), (2, 'Casalinghi');" &
                     "INSERT INTO SottoCategoria_Merc (Codice_Sottocategoria, Descrizione_Sottocategoria) VALUES (1, 'Viti'), (2, 'Pentole');" &
                     "INSERT INTO PosizioneMagazzino (CodPosizioneMagazzino, Descrizione) VALUES (1, 'Scaffale A'), (2, 'Scaffale B');" &
                     "INSERT INTO Articoli (CodArticolo, Descrizione, CodiceArticolo, RcodCatMerceologica, RcodSottoCatMerceologica, RcodPosizMagazzino, PrezzoVendita, Giacenza, ScortaMinima) VALUES " &
                     "(1, 'Vite 3mm', 'V3', 1, 1, 1, 0.5, 100, 10), (2, 'Vite 5mm', 'V5', 1, 1, 1, 0.7, 50, 5), (3, 'Chiodo', 'C1', 1, 2, 1, 0.1, 500, 50), (4, 'Pentola', 'P1', 2, 2, 2, 25, 3, 1)")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ChiudiTutto()
    End Sub

    Private Shared Sub Premi(f As Form, tag As String)
        Dim barra = Ctl(Of ToolBar)(f, "ToolBar1")
        Esegui(f, "ToolBar1_ButtonClick", barra, New ToolBarButtonClickEventArgs(barra.Buttons.Cast(Of ToolBarButton).First(Function(b) tag.Equals(b.Tag))))
    End Sub

    Private Shared Function Articolo(cod As Integer) As String
        Return CStr(BaseDati.Sql("SELECT RcodCatMerceologica || ' ' || RcodSottoCatMerceologica || ' ' || RcodPosizMagazzino || ' ' || PrezzoVendita || ' ' || Giacenza || ' ' || ScortaMinima FROM Articoli WHERE CodArticolo=" & cod))
    End Function

    <Fact>
    Public Sub FuoriDallItaliaSiApreTradotta()
        Dim cultura = GetType(Form1).Assembly.GetType("Magazzino.Modulo1").GetProperty("nameCult")
        cultura.SetValue(Nothing, "en-US")
        Try
            Dim f = Apri(Of Form1)("Archivi")
            Dim aiuto = CType(f.GetType.GetProperty("HelpProvider1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), HelpProvider)
            Assert.Equal("Inserire il Magazzino in cui Depositare la merce", aiuto.GetHelpString(Ctl(Of TextBox)(f, "TXT_Magazzino")))
        Finally
            cultura.SetValue(Nothing, "it-IT")
            Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("it-IT")
        End Try
    End Sub

    <Fact>
    Public Sub ArticoloTrovatoConListaSiModificaESiSalva()
        Dim f = Apri(Of Form1)("Archivi")
        Rispondi(Sub() Premi(f, "Lista F4"), Scegli("Pentola"))
        Assert.Equal("P1", Ctl(Of TextBox)(f, "TXT_CodiceArticolo").Text)
        Dim schede = Ctl(Of TabControl)(f, "TabControl2"), scelta = Ctl(Of ListView)(f, "LST_SceltaArticolo")
        schede.SelectedIndex = 1
        Assert.Equal({"Pentola"}, scelta.Items.Cast(Of ListViewItem).Select(Function(v) v.Text))
        scelta.Items(0).Checked = True
        schede.SelectedIndex = 2
        Ctl(Of TextBox)(f, "TXT_VarScortaMinima").Text = "4"
        Assert.Equal({"Articolo inserito Correttamente"}, Rispondi(Sub() Premi(f, "Salva F3")))
        Assert.Equal("2 2 2 25.0 3 4", Articolo(4))
    End Sub

    <Fact>
    Public Sub PiuArticoliScelti_CambianoSoloQuelliSpuntati()
        Dim f = Apri(Of Form1)("Archivi")
        Rispondi(Sub() Ctl(Of Button)(f, "CMD_CategoriaMerceologica").PerformClick(), Scegli("Ferramenta"))
        Dim schede = Ctl(Of TabControl)(f, "TabControl2"), scelta = Ctl(Of ListView)(f, "LST_SceltaArticolo")
        schede.SelectedIndex = 1
        Assert.Equal({"Chiodo", "Vite 3mm", "Vite 5mm"}, scelta.Items.Cast(Of ListViewItem).Select(Function(v) v.Text))
        Ctl(Of Button)(f, "Button1").PerformClick()
        Ctl(Of Button)(f, "CMD_Deseleziona").PerformClick()
        Assert.Empty(scelta.CheckedItems)
        scelta.Items(0).Checked = True
        scelta.Items(2).Checked = True
        schede.SelectedIndex = 2
        Rispondi(Sub() Ctl(Of Button)(f, "Cmd_cercaXCategorie").PerformClick(), Scegli("Casalinghi"))
        Rispondi(Sub() Ctl(Of Button)(f, "Cmd_cercaXSottoCateg").PerformClick(), Scegli("Pentole"))
        Rispondi(Sub() Ctl(Of Button)(f, "Cmd_cercaXraggStat").PerformClick(), Scegli("Scaffale B"))
        ' price and stock are hidden by the designer; the code still applies them when filled
        Ctl(Of TextBox)(f, "TXT_VarPrezzo").Text = "12,5"
        Ctl(Of TextBox)(f, "TXT_VarGiacenza").Text = "7"
        Ctl(Of TextBox)(f, "TXT_VarScortaMinima").Text = "2"
        Rispondi(Sub() Premi(f, "Salva F3"))
        Assert.Equal({"2 2 2 12.5 7 2", "1 1 1 0.5 100 10", "2 2 2 12.5 7 2"}, {3, 1, 2}.Select(AddressOf Articolo))
    End Sub

    <Fact>
    Public Sub UnPrezzoNonNumericoSiSegnalaENonCambiaNulla()
        Dim f = Apri(Of Form1)("Archivi")
        Dim prezzo = Ctl(Of TextBox)(f, "TXT_PrezzoAcquisto")
        Assert.Equal({"Attenzione, inserire un valore numerico"}, Rispondi(Sub() prezzo.Text = "dieci"))
        Assert.Equal("dieci", prezzo.SelectedText)
        Assert.Equal("1 1 1 0.5 100 10", Articolo(1))
    End Sub
End Class
