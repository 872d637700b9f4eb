Imports System.IO
Imports Magazzino
Imports Microsoft.Win32
Imports Mono.Data.Sqlite
Imports Xunit

''' <summary>The database tools of the main window's Sistema section, each on the database file itself.</summary>
Public Class StrumentiDatabaseTests
    Implements IDisposable

    Private Shared ReadOnly Connessione As Reflection.FieldInfo = GetType(FRM_AnnoCOntabile).Assembly.GetType("Magazzino.Modulo1").GetField("strConn")
    Private ReadOnly Iniziale As String
    Private ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), "strumentidb" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        BaseDati.Nuova()
        Iniziale = Connessione.GetValue(Nothing)
        Directory.CreateDirectory(Cartella)
        BaseDati.Sql("INSERT INTO Articoli (CodArticolo, Descrizione, PrezzoVendita, DataInserimento) VALUES (1, 'Vite', 0.12, '2026-01-10 00:00:00'), (2, 'Trapano', 89.9, NULL);
            INSERT INTO Giacenze (RcodArticolo, RcodMagazzino, Giacenza) VALUES (1, 1, 6), (2, 1, 5);
            INSERT INTO TestataCarico (CodDocumento, RcodMagazzino) VALUES (1, 1);
            INSERT INTO RigheCarico (RcodCarico, RcodArticolo, Quantita) VALUES (1, 1, 10), (1, 2, 5);
            INSERT INTO Stampa (CoDdocumento, TipoStampa) VALUES (1, 'Fattura');
            INSERT INTO RigheDocumento (RCoDdocumento, RcodArticolo, Quantita) VALUES (1, 1, 3);
            INSERT INTO TestataSCarico (CodDocumento) VALUES (1);
            INSERT INTO RigheSCarico (RcodDocumento, RcodArticolo, Quantita) VALUES (1, 1, 1);")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ChiudiTutto()
        Connessione.SetValue(Nothing, Iniziale)
        Directory.Delete(Cartella, True)
    End Sub

    Private Function Conta(c As SqliteConnection, tabella As String) As Long
        Using cmd As New SqliteCommand("SELECT count(*) FROM " & tabella, c)
            Return CLng(cmd.ExecuteScalar())
        End Using
    End Function

    Private Sub Premi(f As Form, pulsante As String)
        Dim tb = Ctl(Of ToolBar)(f, "ToolBar1")
        Esegui(f, "ToolBar1_ButtonClick", tb, New ToolBarButtonClickEventArgs(tb.Buttons.Cast(Of ToolBarButton).First(Function(b) b.Text = pulsante)))
    End Sub

    <Fact>
    Public Sub CompattaLasciaUnFileNonPiuGrandeConGliStessiDati()
        BaseDati.Sql("WITH RECURSIVE n(i) AS (SELECT 3 UNION ALL SELECT i + 1 FROM n WHERE i < 2000) INSERT INTO Articoli (CodArticolo, NoteArticolo) SELECT i, hex(randomblob(200)) FROM n; DELETE FROM Articoli WHERE CodArticolo > 2")
        Dim prima = New FileInfo(BaseDati.File).Length
        Dim f As New FRM_CompattaDatabase
        f.Show()
        Ctl(Of TextBox)(f, "TXT_Database").Text = BaseDati.File
        Ctl(Of TextBox)(f, "TXT_CartellaTemporanea").Text = Cartella
        Assert.Contains("successo", Rispondi(Sub() Premi(f, "Avvia")).Single())
        Assert.True(New FileInfo(BaseDati.File).Length < prima)
        Assert.Equal(2L, CLng(BaseDati.Sql("SELECT count(*) FROM Articoli")))
        Assert.Empty(Directory.GetFiles(Cartella))
    End Sub

    <Fact>
    Public Sub CompattaDiUnDatabaseApertoAltroveNonTocca()
        Dim f As New FRM_CompattaDatabase
        f.Show()
        Ctl(Of TextBox)(f, "TXT_Database").Text = BaseDati.File
        Ctl(Of TextBox)(f, "TXT_CartellaTemporanea").Text = Cartella
        Using aperta As New SqliteConnection("Data Source=" & BaseDati.File & ";Journal Mode=WAL")
            aperta.Open()
            Conta(aperta, "Articoli")
            Assert.Contains("Errore", Rispondi(Sub() Premi(f, "Avvia")).Single())
        End Using
        Assert.Equal(2L, CLng(BaseDati.Sql("SELECT count(*) FROM Articoli")))
    End Sub

    <Fact>
    Public Sub SvuotaCancellaTuttoTranneComuniProvinceEServer()
        Dim f As New FRM_SvuotaDatabase
        f.Show()
        Dim viste = Rispondi(Sub() Esegui(f, "CMD_SvuotaDatabase_Click", Nothing, EventArgs.Empty),
                             Sub(m) If m.Text = "svuota" Then m.DialogResult = DialogResult.Yes)
        Assert.Equal(2, viste.Count)
        For Each t In {"Articoli", "Stampa", "RigheDocumento", "Impostazioni", "Magazzino"}
            Assert.Equal(0L, CLng(BaseDati.Sql("SELECT count(*) FROM " & t)))
        Next
        Assert.Equal(4L, CLng(BaseDati.Sql("SELECT count(*) FROM Comuni")))
        Assert.Equal("", BaseDati.Sql("SELECT Guid FROM servers"))
    End Sub

    <Fact>
    Public Sub NuovoAnnoCopiaGliArticoliSenzaMovimentiELavoraSullaCopia()
        Dim nuovo = Path.Combine(Cartella, "Magazzino2027.accdb")
        Dim f As New FRM_AnnoCOntabile
        f.Show()
        Ctl(Of TextBox)(f, "TXT_AnnoContabile").Text = "2027"
        Ctl(Of TextBox)(f, "TXT_DatabaseInCorso").Text = BaseDati.File
        Ctl(Of TextBox)(f, "TXT_DatabaseNuovo").Text = nuovo
        Assert.Contains("riuscita", Rispondi(Sub() Premi(f, "Avvia")).Single())
        Assert.Contains(nuovo, Connessione.GetValue(Nothing))
        Using c As New SqliteConnection("Data Source=" & nuovo & ";Journal Mode=WAL")
            c.Open()
            Assert.Equal(2L, Conta(c, "Articoli"))
            For Each t In {"Stampa", "RigheDocumento", "TestataCarico", "RigheCarico", "RigheSCarico"}
                Assert.Equal(0L, Conta(c, t))
            Next
        End Using
        Assert.Equal(2L, CLng(BaseDati.Sql("SELECT count(*) FROM RigheCarico")))
    End Sub

    <Fact>
    Public Sub TrasferisceGliArticoliDaUnBackup()
        Dim backup = Path.Combine(Cartella, "Backup.accdb")
        IO.File.Copy(BaseDati.File, backup)
        BaseDati.Sql("DELETE FROM Articoli")
        Dim f As New FRM_TrasferisciDati
        f.Show()
        Ctl(Of CheckBox)(f, "CHK_Articoli").Checked = True
        Ctl(Of TextBox)(f, "TXT_DaDatabase").Text = backup
        Ctl(Of TextBox)(f, "TXT_Adatabase").Text = BaseDati.File
        Assert.Equal("Trasferimento dati completata", Rispondi(Sub() Premi(f, "Trasferisci")).Single())
        Assert.Equal(1L, CLng(BaseDati.Sql("SELECT count(*) FROM Articoli WHERE PrezzoVendita = 89.9")))
        Assert.Equal(1L, CLng(BaseDati.Sql("SELECT count(*) FROM Articoli WHERE DataInserimento = '2026-01-10 00:00:00'")))
    End Sub

    <Fact>
    Public Sub RipristinoRidaLaGiacenzaDeiMovimenti()
        BaseDati.Sql("UPDATE Giacenze SET Giacenza = 99")
        Dim f As New FRM_RIpristinoGiacenze
        f.Show()
        Assert.Contains("ripristinate", Rispondi(Sub() Esegui(f, "CMD_Sblocca_Click", Nothing, EventArgs.Empty)).Single())
        Assert.Equal(6.0, CDbl(BaseDati.Sql("SELECT Giacenza FROM Giacenze WHERE RcodArticolo = 1")))
        Assert.Equal(5.0, CDbl(BaseDati.Sql("SELECT Giacenza FROM Giacenze WHERE RcodArticolo = 2")))
    End Sub

    <Fact>
    Public Sub DsnRegistraIlPercorsoCheLAvvioLegge()
        Dim altro = Path.Combine(Cartella, "Altro.accdb")
        IO.File.Copy(BaseDati.File, altro)
        Dim f As New Frm_dsn
        f.Show()
        Ctl(Of TextBox)(f, "PathDB").Text = altro
        Try
            Rispondi(Sub() Esegui(f, "PulsanteOK_Click", Nothing, EventArgs.Empty))
            Assert.Equal(altro, Registry.LocalMachine.OpenSubKey("Software\ODBC\ODBC.INI\Magazzino1").GetValue("dbq"))
            Assert.Contains(altro, Connessione.GetValue(Nothing))
        Finally
            Registry.LocalMachine.DeleteSubKeyTree("Software\ODBC\ODBC.INI\Magazzino1")
        End Try
    End Sub
End Class
