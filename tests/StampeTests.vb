Imports System.IO
Imports Magazzino
Imports Xunit

''' <summary>Contabilita > Stampe (reports through the Access host, list previews, the sales chart) and the
''' document print of FRM_Fattura through FRM_StampaRD (FRM_Report in English), on a database with sales, loads and credits.</summary>
Public Class StampeTests
    Implements IDisposable

    Public Sub New()
        BaseDati.Nuova()
        For Each riga In {
            "INSERT INTO Anagrafiche (CodAnagrafica, Nominativo, Cliente) VALUES (10, 'Cliente Verdi', 1)",
            "INSERT INTO Anagrafiche (CodAnagrafica, Nominativo, Fornitore) VALUES (11, 'Fornitore Neri', 1)",
            "INSERT INTO Articoli (CodArticolo, Descrizione) VALUES (1, 'Vite'), (2, 'Dado')",
            "INSERT INTO Stampa (CoDdocumento, RcodCliente, Data, TipoStampa, Progressivo, TotaleFattura) VALUES (1, 10, '2026-03-10 00:00:00', 'Fattura', 1, 17)",
            "INSERT INTO RigheDocumento (RCoDdocumento, NumRiga, RcodArticolo, Descrizione, Quantita, Prezzo) VALUES (1, 1, 1, 'Vite', 10, 1.5), (1, 2, 2, 'Dado', 4, 0.5)",
            "INSERT INTO TestataSCarico (CodDocumento, DataVendita, RcodCliente) VALUES (1, '2026-03-11 00:00:00', 10), (2, '2026-05-02 00:00:00', 10)",
            "INSERT INTO RigheSCarico (RcodDocumento, RcodArticolo, Quantita, Movimento) VALUES (1, 1, 3, 'Scarico'), (2, 2, 7, 'Scarico')",
            "INSERT INTO TestataCarico (CodDocumento, RcodFornitore, RcodMagazzino, DataCarico) VALUES (1, 11, 1, '2026-02-01 00:00:00')",
            "INSERT INTO RigheCarico (RcodCarico, RcodArticolo, Quantita) VALUES (1, 1, 100), (1, 2, 50)",
            "INSERT INTO Crediti (RcodCliente, Debito, DataCredito, Pagato) VALUES (10, 120, '2026-03-10 00:00:00', 20)"}
            BaseDati.Sql(riga)
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ChiudiTutto()
    End Sub

    <Fact>
    Public Sub OgniStampaLasciaIlSuoPdfConLeRigheEIlGraficoDelleVendite()
        Dim f = Apri(Of FRM_Stampe)("Contabilita")
        Ctl(Of CheckBox)(f, "CHK_Grafico").Checked = True
        Dim vendite() As Integer = Nothing
        For Each voce In {({"Riepilogo Ordini Anagrafiche", "RiepilogoOrdiniAnagrafiche", "Fornitore Neri |  | 150"}),
                            ({"Riepilogo Forniture", "RiepilogoForniture", "Fornitore Neri | 01/02/2026 | 2 | Dado | 50"}),
                            ({"Riepilogo Vendita Prodotti Stampe", "ListaArticoliVenduti", "Vite | 10/03/2026 | 10"}),
                            ({"Riepilogo Vendita Prodotti Vendita Diretta", "ArticoliVendutiAVenditaDiretta", "Dado | 02/05/2026 | 7"}),
                            ({"Riepilogo Giornaliero Crediti", "GiornalieroCrediti", "Cliente Verdi | 10/03/2026 | 120 | 20"})}
            Ctl(Of ComboBox)(f, "CBB_Stampe").Text = voce(0)
            Rispondi(Sub() Esegui(f, "Stampa"), Sub(w) If TypeOf w Is FRM_ChartLinee Then vendite = CType(w, FRM_ChartLinee).Sales)
            Assert.Contains(voce(2), IO.File.ReadAllText("/" & voce(1) & ".PDF"))
        Next
        Assert.Equal({3, 7}, vendite.Take(2))
        ' the supplier's load of 01/02 is outside a range that begins in March
        Ctl(Of TextBox)(f, "TXT_InizioData").Text = "01/03/2026"
        Ctl(Of ComboBox)(f, "CBB_Stampe").Text = "Riepilogo Ordini Anagrafiche"
        Rispondi(Sub() Esegui(f, "Stampa"))
        Assert.DoesNotContain("Fornitore Neri", IO.File.ReadAllText("/RiepilogoOrdiniAnagrafiche.PDF"))
    End Sub

    <Fact>
    Public Sub LAnteprimaElencaLeVenditeDelleStampe()
        Dim f = Apri(Of FRM_Stampe)("Contabilita")
        Ctl(Of ComboBox)(f, "CBB_Stampe").Text = "Riepilogo Vendita Prodotti Stampe"
        Dim righe As New List(Of String)
        Rispondi(Sub() Esegui(f, "Stampa"),
                 Sub(w) righe.AddRange(CType(w, FRM_StampaListView).Listview1.Items.Cast(Of ListViewItem).Select(Function(r) r.Text & " " & r.SubItems(2).Text)))
        Assert.Equal({"Dado 4", "Vite 10"}, righe)
    End Sub

    <Fact>
    Public Sub LaProvaResaSiVedeNelleVenditeDiretteSoloConLaSuaCasella()
        BaseDati.Sql("UPDATE RigheSCarico SET Movimento = 'Reso da Prova' WHERE RcodDocumento = 2") ' as Prove writes a returned trial
        Dim f = Apri(Of FRM_Stampe)("Contabilita")
        Ctl(Of ComboBox)(f, "CBB_Stampe").Text = "Riepilogo Vendita Prodotti Vendita Diretta"
        Dim Articoli = Function()
                           Dim righe As String() = Nothing
                           Rispondi(Sub() Esegui(f, "Stampa"), Sub(w) righe = CType(w, FRM_StampaListView).Listview1.Items.Cast(Of ListViewItem).Select(Function(r) r.Text).ToArray())
                           Return righe
                       End Function
        Assert.Equal({"Vite", "Dado"}, Articoli())
        Ctl(Of CheckBox)(f, "CHK_ProvaResa").Checked = False
        Assert.Equal({"Vite"}, Articoli())
        Ctl(Of CheckBox)(f, "CHK_ProvaResa").Checked = True
        Ctl(Of TextBox)(f, "TXT_InizioData").Text = "01/04/2026" ' la vendita di marzo resta fuori
        Assert.Equal({"Dado"}, Articoli())
    End Sub

    <Fact>
    Public Sub LAnteprimaHaIlTitoloEIlSuoXmlEBenFormato()
        Dim f = Apri(Of FRM_Stampe)("Contabilita")
        Ctl(Of ComboBox)(f, "CBB_Stampe").Text = "Riepilogo Forniture"
        Dim xml = Path.Combine(Path.GetTempPath, "RiepilogoForniture.xml")
        IO.File.Delete(xml)
        Rispondi(Sub() Esegui(f, "Stampa"), Sub(w) Esegui(w, "EsportaXml", xml))
        Rispondi(Sub() Esegui(f, "Stampa"), Sub(w) Esegui(w, "EsportaXml", xml)) ' la seconda sostituisce la prima
        Assert.Equal(2, XDocument.Load(xml).Root.Elements("Stampe").Count)
    End Sub

    <Fact>
    Public Sub LaFatturaSalvataSiStampaConTestataRigheEAzienda()
        Dim cartella = Path.Combine(Application.StartupPath, "Stampe")
        Directory.CreateDirectory(cartella)
        If Not IO.File.Exists(Path.Combine(cartella, "BLANK.JPG")) Then
            IO.File.Copy(Path.Combine(Path.GetDirectoryName(New Uri(GetType(FRM_Fattura).Assembly.CodeBase).LocalPath), "Stampe", "BLANK.JPG"), Path.Combine(cartella, "BLANK.JPG"))
        End If
        Dim f = Apri(Of FRM_Fattura)("Magazzino")
        Rispondi(Sub() Esegui(f, "Lista_Stampe"), Scegli("Cliente Verdi"))
        Dim fonti As New Dictionary(Of String, DataTable)
        Rispondi(Sub() Esegui(f, "Stampa"),
                 Sub(w) fonti = w.Controls.OfType(Of Microsoft.Reporting.WinForms.ReportViewer).Single.LocalReport.DataSources.ToDictionary(Function(d) d.Name, Function(d) CType(d.Value, DataTable)))
        Assert.Equal("Cliente Verdi", fonti("DS").Rows(0)("Nominativo"))
        Assert.Equal({"Vite", "Dado"}, fonti("DSrighe").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("Descrizione"))))
        Assert.Equal("Azienda", fonti("DSAzienda").Rows(0)("RagioneSociale"))
    End Sub

    <Fact>
    Public Sub InIngleseLaFatturaSalvataSiStampaNelModelloIngleseCompilato()
        BaseDati.Sql("UPDATE RigheDocumento SET Importo = Quantita * Prezzo; UPDATE Stampa SET Iva3 = '22', TotIva = 3.74; UPDATE Anagrafiche SET Indirizzo = 'Via Po 1', Citta = 'Torino'")
        Dim cultura = GetType(FRM_Fattura).Assembly.GetType("Magazzino.Modulo1").GetProperty("nameCult")
        Dim prima = cultura.GetValue(Nothing)
        cultura.SetValue(Nothing, "en-US") ' CultureInfo.CurrentCulture.ToString() under LANG=en_US.UTF-8
        Try
            Dim f = Apri(Of FRM_Fattura)("Magazzino")
            Rispondi(Sub() Esegui(f, "Lista_Stampe"), Scegli("Cliente Verdi"))
            Dim pagina As String = Nothing, aperta = True
            Rispondi(Sub() Esegui(f, "Stampa"),
                     Sub(w)
                         pagina = IO.File.ReadAllText(New DirectoryInfo(Path.GetTempPath()).GetFiles("*.tmp.htm").OrderBy(Function(x) x.LastWriteTimeUtc).Last.FullName)
                         Dim barra = Ctl(Of ToolBar)(w, "ToolBar1")
                         ' Mono's WebBrowser has none of the first four dialogs: the report stays open and Esc closes it
                         For Each pulsante In {"Anteprima", "Stampa", "ImpostaPagina", "Salva", "Esc"}
                             Esegui(w, "ToolBar1_ButtonClick", barra, New ToolBarButtonClickEventArgs(barra.Buttons.Cast(Of ToolBarButton).First(Function(b) pulsante.Equals(b.Tag))))
                         Next
                         aperta = w.Visible
                     End Sub)
            Assert.False(aperta)
            Assert.Contains("Nominativo: Cliente Verdi", pagina)
            Assert.Contains(": Via Po 1<br>", pagina)
            Assert.Contains(": Torino<br>", pagina)
            Assert.Contains("Tipologia: <b>Fattura</b> Numero: <b>1</b>", pagina)
            Assert.Contains("<td>Iva 22 %</td><td align=""right"">3,74</td>", pagina)
            Assert.Contains("<td>Vite</td><td></td><td>10</td><td>1.50</td>", pagina)
            Assert.Contains("<td bgcolor='#E4E4E4' >Dado</td>", pagina)
            Assert.Contains("<td align=""right"">17.00</td>", pagina)
            Assert.Contains("<b>20,74</b>", pagina)
            Assert.Equal({"FRM_Principale", "FRM_Fattura"}, Application.OpenForms.Cast(Of Form).Select(Function(x) x.GetType.Name))
        Finally
            cultura.SetValue(Nothing, prima)
            Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("it-IT")
        End Try
    End Sub
End Class
