Imports System.IO
Imports System.Reflection
Imports Magazzino
Imports Xunit

''' <summary>
''' The warehouse and accounting screens driven as a user drives them: fields, toolbar buttons,
''' pickers and message boxes answered; each result read back from the database.
''' </summary>
Public Class MagazzinoTests
    Private Const Privato As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
    Private ReadOnly Messaggi As New List(Of String)

    Public Sub New()
        BaseDati.Nuova()
        Dim inf = Path.Combine(Application.StartupPath, "Impostazioni.inf")
        If Not IO.File.Exists(inf) Then IO.File.Copy(Path.Combine(Path.GetDirectoryName(New Uri(GetType(FRM_Carico).Assembly.CodeBase).LocalPath), "Impostazioni.inf"), inf)
        BaseDati.Sql("INSERT INTO Magazzino (CodMagazzino, Descrizione) VALUES (2, 'Nord');" &
                     "INSERT INTO Anagrafiche (CodAnagrafica, Nominativo, Fornitore, Trasportatore) VALUES (1, 'Rossi', 1, 0), (2, 'Bianchi', 1, 0), (3, 'Verdi', 0, 1), (4, 'Blu', 0, 0)")
    End Sub

#Region "come un utente"
    Private Shared Function C(Of T As Control)(f As Control, nome As String) As T
        Return CType(f.Controls.Find(nome, True)(0), T)
    End Function

    Private Shared Sub Premi(f As Control, tag As String, Optional barra As String = "ToolBar1")
        Dim tb = C(Of ToolBar)(f, barra)
        Dim b = tb.Buttons.Cast(Of ToolBarButton).First(Function(x) tag.Equals(x.Tag))
        GetType(ToolBar).GetMethod("OnButtonClick", Privato).Invoke(tb, {New ToolBarButtonClickEventArgs(b)})
    End Sub

    Private Shared Sub Invoca(o As Object, nome As String, ParamArray a() As Object)
        o.GetType().GetMethod(nome, Privato).Invoke(o, a)
    End Sub

    ''' <summary>Runs azione; a message box it opens is answered Yes (its text kept), any other window goes to risposta.</summary>
    Private Sub Con(azione As Action, Optional risposta As Action(Of Form) = Nothing)
        Dim viste = Application.OpenForms.Cast(Of Form).ToList()
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                   If viste.Contains(f) OrElse Not f.Visible Then Continue For
                                   viste.Add(f)
                                   Dim testo = f.GetType().GetField("msgbox_text", Privato)
                                   If testo Is Nothing Then risposta(f) : Continue For
                                   Messaggi.Add(testo.GetValue(f))
                                   f.DialogResult = DialogResult.Yes
                               Next
                           End Sub
        t.Start()
        Try
            azione()
        Finally
            t.Dispose()
        End Try
    End Sub

    ''' <summary>A picker (FRM_Lista and the like) answered by choosing the row whose description is given.</summary>
    Private Shared Function Scegli(descrizione As String) As Action(Of Form)
        Return Sub(f)
                   Dim l As Object = f
                   Dim riga = C(Of ListView)(f, "ListView1").Items.Cast(Of ListViewItem).First(Function(x) x.SubItems(1).Text = descrizione)
                   l.Codice_Selezionato = riga.Text
                   l.Descrizione_Selezionata = descrizione
                   f.DialogResult = DialogResult.OK
               End Sub
    End Function

    Private Shared Function Num(sql As String) As Double
        Return CDbl(BaseDati.Sql(sql))
    End Function

    Private Shared Function Articolo(descrizione As String, codiceBarre As String) As Long
        Return New CLS_Articoli With {.Descrizione = descrizione, .CodiceBarre = codiceBarre, .RcodMagazzino = 1, .Iva = 22}.InserisciArticolo()
    End Function
#End Region

    <Fact>
    Public Sub CaricoDaFornitoreAlzaLaGiacenza()
        Dim vite = Articolo("Vite", "8001"), dado = Articolo("Dado", "8002")
        BaseDati.Sql("UPDATE Articoli SET Listino1 = 10")
        Dim f As New FRM_Carico
        f.Show()
        Con(Sub() C(Of Button)(f, "CMD_Fornitore").PerformClick(), Scegli("Rossi"))
        Con(Sub() C(Of Button)(f, "CMD_Magazzino").PerformClick(), Scegli("Nord"))
        C(Of TextBox)(f, "TXT_NumeroDocumento").Text = "101"
        C(Of TextBox)(f, "TXT_NoteCarico").Text = "Consegna parziale"
        C(Of CheckBox)(f, "CHK_Pagato").Checked = True
        Premi(f, "Salva")
        Invoca(f, "CercaArtDaCodiceBarre", 0, "8001")
        Assert.Equal(12.2, Num("SELECT Importo FROM RigheCarico"), 2)
        Dim aperti = IO.Directory.GetFileSystemEntries("/proc/self/fd").Length
        C(Of DataGridView)(f, "DataGridView1").Rows(0).Cells("DG_Quantita").Value = 5
        Assert.InRange(IO.Directory.GetFileSystemEntries("/proc/self/fd").Length, 0, aperti) ' the edit closes the connections it opens
        Assert.Equal(61.0, CDbl(C(Of DataGridView)(f, "DataGridView1").Rows(0).Cells("DG_Importo").Value), 2)
        Assert.Equal(50.0, CDbl(C(Of DataGridView)(f, "DataGridView1").Rows(0).Cells("DG_Imponibile").Value), 2)
        Assert.Equal("11,00", C(Of TextBox)(f, "TXT_TOTivaCarico").Text)
        Assert.Equal(5, Num("SELECT Giacenza FROM Giacenze WHERE RcodMagazzino=2 AND RcodArticolo=" & vite))
        ' another article typed on the stored line takes the first one's quantity back out of stock
        C(Of DataGridView)(f, "DataGridView1").Rows(0).Cells("DG_Codarticolo").Value = "8002"
        ' a new receipt after this one keeps none of its header
        Premi(f, "Nuovo")
        C(Of TextBox)(f, "TXT_CodMagazzino").Text = "2"
        Premi(f, "Salva")
        f.Close()

        Assert.Equal(0, Num("SELECT Giacenza FROM Giacenze WHERE RcodMagazzino=1 AND RcodArticolo=" & vite))
        Assert.Equal(0, Num("SELECT Giacenza FROM Giacenze WHERE RcodMagazzino=2 AND RcodArticolo=" & vite))
        Assert.Equal(1, Num("SELECT Giacenza FROM Giacenze WHERE RcodMagazzino=2 AND RcodArticolo=" & dado))
        Assert.Equal(1, Num("SELECT Quantita FROM RigheCarico WHERE RcodArticolo=" & dado))
        Assert.Equal("101 1 2 Consegna parziale 1|  2  0", BaseDati.Sql("SELECT group_concat(ifnull(NumDocumento, '') || ' ' || ifnull(RcodFornitore, '') || ' ' || RcodMagazzino || ' ' || ifnull(NoteCarico, '') || ' ' || Pagato, '|') FROM TestataCarico"))
    End Sub

    <Fact>
    Public Sub CaricoSenzaMagazzinoNonSiSalva()
        Dim f As New FRM_Carico
        f.Show()
        Con(Sub() Premi(f, "Salva"))
        f.Close()
        Assert.Contains("magazzino", Messaggi.Single())
        Assert.Equal(0, Num("SELECT count(*) FROM TestataCarico"))
    End Sub

    <Fact>
    Public Sub TipologiaCambiataSpostaLaQuantitaCaricata()
        Dim smalto = Articolo("Smalto", "8003")
        BaseDati.Sql("DELETE FROM Giacenze; INSERT INTO Tipologie (CodTipologia, DescTipologia) VALUES (1, 'Rosso'), (2, 'Blu');" &
                     "INSERT INTO TipologieRighe VALUES (" & smalto & ", 1), (" & smalto & ", 2)")
        Dim art As New CLS_Articoli
        art.InserisciRigaGiacenze(smalto, 1)
        art.InserisciRigaGiacenze(smalto, 2)
        Dim f As New FRM_Carico
        f.Show()
        C(Of TextBox)(f, "TXT_CodMagazzino").Text = "1"
        Premi(f, "Salva")
        Invoca(f, "CercaArtDaCodiceBarre", 0, "8003")
        Assert.Equal(1, Num("SELECT Giacenza FROM Giacenze WHERE RcodMagazzino=1 AND RcodTipologia=1"))

        C(Of DataGridView)(f, "DataGridView1").Rows(0).Cells("DG_Tipologia").Value = "Blu"
        f.Close()
        Assert.Equal(0, Num("SELECT Giacenza FROM Giacenze WHERE RcodMagazzino=1 AND RcodTipologia=1"))
        Assert.Equal(1, Num("SELECT Giacenza FROM Giacenze WHERE RcodMagazzino=1 AND RcodTipologia=2"))
        Assert.Equal("Blu", BaseDati.Sql("SELECT DescTipologia FROM RigheCarico"))
    End Sub

    <Fact>
    Public Sub RigaDiCaricoCancellataColTastoCancLasciaIlDatabaseEITotali()
        Articolo("Vite", "8001")
        Articolo("Dado", "8002")
        BaseDati.Sql("UPDATE Articoli SET Listino1 = 3 WHERE Descrizione = 'Vite'")
        Dim f = Apri(Of FRM_Carico)("Magazzino")
        C(Of TextBox)(f, "TXT_CodMagazzino").Text = "1"
        Premi(f, "Salva")
        Invoca(f, "CercaArtDaCodiceBarre", 0, "8001")
        Invoca(f, "CercaArtDaCodiceBarre", 1, "8002")
        Dim g = C(Of DataGridView)(f, "DataGridView1")
        g.ClearSelection()
        g.Rows(0).Selected = True
        ' the Delete key reaches the grid as a key-down message, as from the keyboard
        Esegui(g, "WndProc", Message.Create(g.Handle, &H100, New IntPtr(Keys.Delete), IntPtr.Zero))
        Application.DoEvents()
        Assert.Equal("Dado", BaseDati.Sql("SELECT group_concat(Descrizione) FROM RigheCarico"))
        Assert.Equal("0,00", C(Of TextBox)(f, "TXT_ImponibileCarico").Text)
        ChiudiTutto()
    End Sub

    <Fact>
    Public Sub ListaCaricoFiltraRiapreECancella()
        For Each fornitore In {1, 2}
            Dim c As New CLS_Carico With {.RcodFornitore = fornitore, .RcodMagazzino = 1, .NumDocumento = 100 + fornitore, .DataCarico = "0" & fornitore & "/12/2026", .TipoDocumento = "Fattura Acquisto"}
            c.ImmettiTestataCarico()
            c.ChiudiConnessione()
        Next
        Dim f As New FRM_Carico, trovati As Integer
        f.Show()
        Con(Sub() Premi(f, "Lista"), Sub(l)
                                          C(Of TextBox)(l, "TXT_CodFornitore").Text = "2"
                                          Premi(l, "Cerca")
                                          Dim lista = C(Of ListView)(l, "ListView1")
                                          trovati = lista.Items.Count
                                          lista.Items(0).Selected = True
                                          Invoca(l, "ListView1_Click", l, EventArgs.Empty)
                                      End Sub)
        Assert.Equal(1, trovati)
        Assert.Equal("102", C(Of TextBox)(f, "TXT_NumeroDocumento").Text)
        Assert.Equal("Bianchi", C(Of TextBox)(f, "TXT_Fornitore").Text)

        Con(Sub() Premi(f, "Cancella"))
        f.Close()
        Assert.Equal(101, Num("SELECT NumDocumento FROM TestataCarico"))
    End Sub

    <Fact>
    Public Sub ProveScelteDallaListaDelMenuVenduteOResePerdonoLaProva()
        Dim vite = Articolo("Vite", "8001"), dado = Articolo("Dado", "8002")
        BaseDati.Sql("INSERT INTO TestataSCarico (CodDocumento, DataVendita, TOTscontrino, RcodCliente) VALUES (7, '2026-12-01 00:00:00', 50, 4), (8, '2026-12-02 00:00:00', 30, 1);" &
                     "INSERT INTO RigheSCarico (RcodDocumento, RcodArticolo, Quantita, Totale, NumOrdine, Movimento) VALUES (7, " & vite & ", 2, 25, 1, 'Prova'), (8, " & dado & ", 3, 12, 2, 'Prova')")
        Dim righe As String() = Nothing, f As FRM_Prove = Nothing
        Dim scelta = Function(voce As String) Sub(l As Form)
                                                   righe = C(Of ListView)(l, "ListView1").Items.Cast(Of ListViewItem).Select(Function(r) String.Join("|", r.SubItems.Cast(Of ListViewItem.ListViewSubItem).Skip(2).Select(Function(x) x.Text))).ToArray()
                                                   Finestre.Scegli(voce)(l)
                                               End Sub
        Rispondi(Sub() f = Apri(Of FRM_Prove)("Magazzino"), scelta("Vite"))
        Assert.Equal({"Blu|01/12/2026|Vite|Prova|2|25", "Rossi|02/12/2026|Dado|Prova|3|12"}, righe)
        Assert.Equal("Blu Vite 2 25", String.Join(" ", {"TXT_Nominativo", "TXT_Articolo", "TXT_Quantita", "TXT_Prezzo"}.Select(Function(t) C(Of TextBox)(f, t).Text)))
        C(Of ComboBox)(f, "CBB_Movimento").SelectedIndex = 1
        C(Of TextBox)(f, "TXT_Pagato").Text = "20"
        Assert.Contains("Salvataggio", Rispondi(Sub() Premi(f, "salva")).Single())

        Rispondi(Sub() f = Apri(Of FRM_Prove)("Magazzino"), scelta("Dado"))
        Assert.Equal("Rossi|02/12/2026|Dado|Prova|3|12", righe.Single())
        C(Of ComboBox)(f, "CBB_Movimento").SelectedIndex = 2
        Rispondi(Sub() Premi(f, "salva"))
        ChiudiTutto()
        Assert.Equal("Scarico 70.0,Reso da Prova 30.0", BaseDati.Sql("SELECT group_concat(Movimento || ' ' || TOTscontrino) FROM (SELECT * FROM RigheSCarico JOIN TestataSCarico ON CodDocumento = RcodDocumento ORDER BY CodDocumento)"))
    End Sub

    <Fact>
    Public Sub VenditaPedaneSalvaModificaSaldoECancella()
        BaseDati.Sql("INSERT INTO Pedane (CodPedana, Descrizione) VALUES (1, 'EUR'), (2, 'Americana')")
        Dim f As New FRM_VenditaPedane, saldo As Integer
        f.Show()
        For Each p In {"EUR", "Americana"}
            Premi(f, "Nuovo")
            Con(Sub() C(Of Button)(f, "CMD_ListaPedane").PerformClick(), Scegli(p))
            Con(Sub() C(Of Button)(f, "CMD_ListaAnagrafiche").PerformClick(), Scegli("Verdi"))
            C(Of TextBox)(f, "TXT_QuantitaData").Text = "10"
            C(Of TextBox)(f, "TXT_QuantitaRicevuta").Text = "4"
            Con(Sub() Premi(f, "Salva"))
        Next
        Assert.Equal(2, Num("SELECT count(*) FROM TestataVendita_Pedane WHERE RcodTrasportatore=3 AND QuantitaData=10"))

        Con(Sub() Premi(f, "Lista"), Scegli(Today.ToString("dd/MM/yyyy")))
        C(Of TextBox)(f, "TXT_QuantitaData").Text = "12"
        Con(Sub() Premi(f, "Salva"))
        Assert.Equal(22, Num("SELECT sum(QuantitaData) FROM TestataVendita_Pedane"))

        Con(Sub() Premi(f, "Lista"), Scegli(Today.ToString("dd/MM/yyyy")))
        Con(Sub() C(Of Button)(f, "Button1").PerformClick(), Sub(l)
                                                                  saldo = C(Of ListView)(l, "ListView1").Items.Count
                                                                  l.Close()
                                                              End Sub)
        Assert.Equal(2, saldo)
        Con(Sub() Premi(f, "Cancella"))
        f.Close()
        Assert.Equal(1, Num("SELECT count(*) FROM TestataVendita_Pedane"))
    End Sub

    <Fact>
    Public Sub VenditaPedaneSenzaPedanaNonSiSalva()
        Dim f As New FRM_VenditaPedane
        f.Show()
        Premi(f, "Nuovo")
        Con(Sub() Premi(f, "Salva"))
        f.Close()
        Assert.Contains("pedana", Messaggi.Single())
        Assert.Equal(0, Num("SELECT count(*) FROM TestataVendita_Pedane"))
    End Sub

    <Fact>
    Public Sub ListaVenditeFiltraPerPersonale()
        BaseDati.Sql("INSERT INTO TestataSCarico (DataVendita, TOTscontrino, RcodCliente, RcodPersonale) VALUES ('2026-12-01 00:00:00', 50, 1, 4), ('2026-12-10 00:00:00', 30, 2, NULL)")
        Dim f As New FRM_ListaVendita
        f.Show()
        Con(Sub() C(Of Button)(f, "Button2").PerformClick(), Scegli("Blu"))
        Dim lista = C(Of ListView)(f, "ListView1")
        Assert.Equal("Rossi", lista.Items.Cast(Of ListViewItem).Single().SubItems(1).Text)
        Assert.Equal("50,00", C(Of TextBox)(f, "TXT_TOT_Scontrini").Text)

        C(Of TextBox)(f, "TXT_Personale").Text = ""
        Assert.Equal("", C(Of TextBox)(f, "TXT_CodAnagrafiche").Text)
        Assert.Equal(2, lista.Items.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub ListaOrdiniPerDataEDettaglio()
        BaseDati.Sql("INSERT INTO OrdiniClienti (RcodCliente, DataOrdine) VALUES (1, '2026-12-02 00:00:00'), (2, '2026-11-20 00:00:00');" &
                     "INSERT INTO OrdiniRighe (RcodOrdine, RcodArticolo, Numero, DescArticolo) VALUES (1, 1, 4, 'Vite'), (1, 2, 2, 'Dado'), (2, 1, 7, 'Vite')")
        Dim f As New FRM_ListaOrdini
        f.Show()
        Dim lista = C(Of ListView)(f, "ListView1")
        Assert.Equal(2, lista.Items.Count)
        C(Of TextBox)(f, "TXT_DataInizio").Text = "01/12/2026"
        Premi(f, "Cerca")
        Assert.Equal("Rossi", lista.Items.Cast(Of ListViewItem).Single().SubItems(1).Text)
        C(Of CheckBox)(f, "CHK_Dettaglio").Checked = True
        Assert.Equal(3, lista.Items.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub GiacenzaImpostataAManoSalvataEStampata()
        Dim vite = Articolo("Vite", "8001")
        Dim f As New FRM_Giacenze, stampa As Form = Nothing
        f.Show()
        Dim lista = C(Of ListView)(f, "ListView1")
        lista.Items(0).Selected = True
        Con(Sub() C(Of TextBox)(f, "TXT_Giacenze").Text = "x")
        Assert.Contains("numerico", Messaggi.Single())
        C(Of TextBox)(f, "TXT_Giacenze").Text = "20"
        C(Of Button)(f, "CMD_Giacenze").PerformClick()
        Con(Sub() Premi(f, "Salva"))
        Assert.Equal(20, Num("SELECT Giacenza FROM Giacenze WHERE RcodMagazzino=1 AND RcodArticolo=" & vite))
        Assert.Equal("20", lista.Items(0).SubItems(3).Text)

        Con(Sub() Premi(f, "Stampa"), Sub(s)
                                          stampa = s
                                          s.Close()
                                      End Sub)
        f.Close()
        Assert.IsType(Of FRM_StampaListView)(stampa)
    End Sub

    <Fact>
    Public Sub LaStampaDopoLAnteprimaRicominciaDallaPrimaRiga()
        BaseDati.Sql("WITH RECURSIVE n(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM n WHERE i < 60) INSERT INTO Articoli (CodArticolo, Descrizione, RcodMagazzino) SELECT i, 'Articolo ' || i, 1 FROM n;" &
                     "INSERT INTO Giacenze (RcodArticolo, RcodMagazzino, Giacenza) SELECT CodArticolo, 1, 1 FROM Articoli")
        Dim f As New FRM_Giacenze, pagine = 0
        f.Show()
        ' the preview has rendered the 60 rows on two pages; the print renders them again from the first
        Con(Sub() Premi(f, "Stampa"), Sub(s)
                                          For i = 1 To 100 ' the preview renders its pages when painted
                                              Application.DoEvents()
                                              Threading.Thread.Sleep(10)
                                          Next
                                          AddHandler CType(s.GetType().GetProperty("PrintDocument1", Privato).GetValue(s), Printing.PrintDocument).PrintPage, Sub() pagine += 1
                                          Premi(s, "stampa")
                                          s.Close()
                                      End Sub)
        f.Close()
        Assert.Equal(2, pagine)
    End Sub

    <Fact>
    Public Sub TrasferimentoSpostaLaQuantitaTraMagazzini()
        Dim vite = Articolo("Vite", "8001")
        BaseDati.Sql("UPDATE Giacenze SET Giacenza=10 WHERE RcodMagazzino=1")
        Dim f As New FRM_TrasferimentoGiacenze
        f.Show()
        Con(Sub() C(Of Button)(f, "CMD_ListaDaMagazzini").PerformClick(), Scegli("Magazzino principale"))
        Con(Sub() C(Of Button)(f, "CMD_ListaaMagazzini").PerformClick(), Scegli("Nord"))
        Dim qta = C(Of DataGridView)(f, "DataGridView1").Rows(0).Cells("COl_QTA")
        qta.Value = "11"
        Con(Sub() Premi(f, "Salva"))
        Assert.Contains("disponibilit", Messaggi.Single())
        Assert.Equal(10, Num("SELECT Giacenza FROM Giacenze WHERE RcodMagazzino=1"))

        qta.Value = "4"
        Con(Sub() Premi(f, "Salva"))
        f.Close()
        Assert.Equal(6, Num("SELECT Giacenza FROM Giacenze WHERE RcodMagazzino=1 AND RcodArticolo=" & vite))
        Assert.Equal(4, Num("SELECT Giacenza FROM Giacenze WHERE RcodMagazzino=2 AND RcodArticolo=" & vite))

        ' accanto a una riga Rosso (5), si sposta solo la riga senza tipologia
        BaseDati.Sql("INSERT INTO Tipologie VALUES (1, 'Rosso'); INSERT INTO Giacenze (RcodArticolo, RcodMagazzino, Giacenza, RcodTipologia) VALUES (" & vite & ", 1, 5, 1), (" & vite & ", 2, 0, 1)")
        f = New FRM_TrasferimentoGiacenze
        f.Show()
        Con(Sub() C(Of Button)(f, "CMD_ListaDaMagazzini").PerformClick(), Scegli("Magazzino principale"))
        Con(Sub() C(Of Button)(f, "CMD_ListaaMagazzini").PerformClick(), Scegli("Nord"))
        C(Of DataGridView)(f, "DataGridView1").Rows.Cast(Of DataGridViewRow).Single(Function(r) IsDBNull(r.Cells("COl_RcodTipologia").Value)).Cells("COl_QTA").Value = "4"
        Con(Sub() Premi(f, "Salva"))
        f.Close()
        Assert.Equal("2.0 5.0 8.0 0.0", BaseDati.Sql("SELECT group_concat(Giacenza, ' ') FROM (SELECT Giacenza FROM Giacenze WHERE RcodArticolo=" & vite & " ORDER BY RcodMagazzino, RcodTipologia IS NOT NULL)"))
    End Sub

    <Fact>
    Public Sub PromozioneSalvataVariataEliminata()
        Articolo("Vite", "8001")
        Articolo("Dado", "8002")
        Dim f As New FRM_ScontiEpromozioni
        f.Show()
        Dim scelta = C(Of ListView)(f, "LST_SceltaArticoli")
        Dim schede = C(Of TabControl)(f, "TabControl1")
        schede.SelectedIndex = 2
        schede.SelectedIndex = 0
        scelta.Items(0).Checked = True
        scelta.Items(1).Checked = True
        schede.SelectedIndex = 1
        Con(Sub() C(Of Button)(f, "CMD_Aggiorna").PerformClick())
        Assert.Contains("data di inizio", Messaggi.Single())
        C(Of TextBox)(f, "MSK_DataDa").Text = "31/02/2026"
        C(Of TextBox)(f, "MSK_dataa").Text = "31/12/2026"
        Con(Sub() C(Of Button)(f, "CMD_Aggiorna").PerformClick())
        Assert.Contains("data di inizio", Messaggi.Last())
        Assert.Equal(0, Num("SELECT count(*) FROM sconti_E_Promozioni"))

        C(Of TextBox)(f, "MSK_DataDa").Text = "01/12/2026"
        C(Of TextBox)(f, "MSK_dataa").Text = "31/12/2026"
        C(Of RadioButton)(f, "Opb_PrezzoFisso").Checked = True
        C(Of TextBox)(f, "TXT_PrezzoFisso").Text = "9,90"
        Con(Sub() C(Of Button)(f, "CMD_Aggiorna").PerformClick())
        Assert.Equal(2, Num("SELECT count(*) FROM sconti_E_Promozioni WHERE PrezzoFisso=9.9 AND dal='2026-12-01 00:00:00'"))

        ' un periodo dentro quello salvato (10/12-20/12) è rifiutato
        f.AggiornaListaSceltaArticoli()
        scelta.Items(0).Checked = True
        schede.SelectedIndex = 0
        schede.SelectedIndex = 1
        C(Of TextBox)(f, "MSK_DataDa").Text = "10/12/2026"
        C(Of TextBox)(f, "MSK_dataa").Text = "20/12/2026"
        C(Of TextBox)(f, "TXT_PrezzoFisso").Text = "7"
        Con(Sub() C(Of Button)(f, "CMD_Aggiorna").PerformClick())
        Assert.Contains("gia stati inseriti", Messaggi.Last())
        Assert.Equal(2, Num("SELECT count(*) FROM sconti_E_Promozioni"))

        schede.SelectedIndex = 2
        Dim albero = C(Of TreeView)(f, "TreeView1"), dettaglio = C(Of ListView)(f, "LST_DettaglioArticoli")
        albero.SelectedNode = albero.Nodes(1)
        dettaglio.Items(1).Selected = True
        Invoca(f, "LST_DettaglioArticoli_Click", dettaglio, EventArgs.Empty)
        C(Of TextBox)(f, "TXT_VarFisso").Text = "8,5"
        Con(Sub() Premi(f, "salvapromozione"))
        Assert.Equal(8.5, Num("SELECT PrezzoFisso FROM sconti_E_Promozioni WHERE RcodArticolo=" & dettaglio.Items(1).Text))

        albero.SelectedNode = albero.Nodes(1)
        dettaglio.Items(1).Selected = True
        Invoca(f, "LST_DettaglioArticoli_Click", dettaglio, EventArgs.Empty)
        Con(Sub() Premi(f, "eliminaarticolo"))
        Assert.Equal(1, Num("SELECT count(*) FROM sconti_E_Promozioni"))

        albero.SelectedNode = albero.Nodes(1)
        Con(Sub() Premi(f, "eliminapromozione"))
        f.Close()
        Assert.Equal(0, Num("SELECT count(*) FROM sconti_E_Promozioni"))
    End Sub

    <Fact>
    Public Sub DocumentiSpuntatiRisultanoPagati()
        BaseDati.Sql("INSERT INTO Stampa (RcodCliente, Data, TipoStampa, TotaleFattura, Pagato, Sospesa) VALUES (1, '2026-12-05 00:00:00', 'Fattura', 122, 0, 0), (2, '2026-12-07 00:00:00', 'Fattura', 61, 0, 0);" &
                     "INSERT INTO TestataCarico (RcodFornitore, TipoDocumento, DataCarico, Totale, Pagato) VALUES (1, 'Fattura Acquisto', datetime('now', '-9 days'), 50, 0), (2, 'Fattura Acquisto', datetime('now', '-8 days'), 80, 0)")
        Dim f As New FRM_ListaDocumentiPagare
        f.Show()
        C(Of TextBox)(f, "TXT_InizioData").Text = "32/12/2026"
        Con(Sub() Premi(f, "Cerca"))
        Assert.Contains("data non valida", Messaggi.Single())
        C(Of TextBox)(f, "TXT_InizioData").Text = ""

        C(Of ListView)(f, "ListView1").Items(0).Checked = True
        Con(Sub() Premi(f, "Salva"))
        C(Of ListView)(f, "LST_DocumentiCarico").Items(1).Checked = True
        Con(Sub() Premi(f, "Salva", "ToolBar3"))
        Assert.Equal(1, C(Of ListView)(f, "ListView1").Items.Count)
        f.Close()
        Assert.Equal("1 0", BaseDati.Sql("SELECT group_concat(Pagato, ' ') FROM Stampa"))
        Assert.Equal("0 1", BaseDati.Sql("SELECT group_concat(Pagato, ' ') FROM TestataCarico"))
    End Sub

End Class
