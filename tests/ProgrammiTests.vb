Imports Microsoft.Win32
Imports MySql.Data.MySqlClient
Imports Xunit

''' <summary>The side programs DSN and Aggiornamenti (SvuotaDB's is in DatabaseTests).</summary>
Public Class ProgrammiTests
    Implements IDisposable

    Private ReadOnly Messaggi As New List(Of String)
    Private ReadOnly Dialoghi As New Timer With {.Interval = 100}

    Public Sub New()
        BaseDati.Nuova()
        AddHandler Dialoghi.Tick, Sub()
                                      For Each d In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                          Messaggi.Add(d.Text)
                                          d.DialogResult = DialogResult.OK
                                      Next
                                  End Sub
        Dialoghi.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dialoghi.Dispose()
    End Sub

    ''' <summary>Needs the Access driver entry of unixODBC whose Setup is bin/libconfigdsn.so (.ci/run registers it).</summary>
    <Fact>
    Public Sub DsnCreatoConIlPercorsoDelDatabase()
        Odbcinst("-u -s -n Magazzino1")
        Using f As New Global.DSN.Frm_dsn
            f.Show()
            f.PathDB.Text = BaseDati.File
            f.PulsanteOK.PerformClick()
        End Using
        Assert.Equal({"Crea DSN"}, Messaggi)
        Assert.Contains("DBQ=" & BaseDati.File, Odbcinst("-q -s -n Magazzino1"))
    End Sub

    ''' <summary>The wizard (stubs/odbc's stand-in) creates nothing: the program says so and goes on.</summary>
    <Fact>
    Public Sub DsnGuidatoDiceCheLaCreazioneEFallita()
        Dialoghi.Stop()
        Using f As New Global.DSN.Frm_dsn
            f.Show()
            f.WizardCheck.Checked = True
            Assert.Equal({"Creazione DSN fallita!"}, Rispondi(AddressOf f.PulsanteOK.PerformClick))
        End Using
    End Sub

    Private Shared Function Odbcinst(argomenti As String) As String
        Return Process.Start(New ProcessStartInfo("odbcinst", argomenti) With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
    End Function

    ''' <summary>The local database is found at the registry's dbq, as Magazzino's Frm_dsn leaves it.</summary>
    <Fact>
    Public Sub AggiornamentiMostraIlRecordODiceCheNonCe()
        Dim chiave = "Software\ODBC\ODBC.INI\Magazzino1"
        Registry.LocalMachine.CreateSubKey(chiave).SetValue("dbq", BaseDati.File)
        Using sito As New MySqlConnection("Server=127.0.0.1;Database=magazzinoweb;Uid=magazzino;Pwd=magazzino")
            sito.Open()
            Dim esegui = Sub(testo As String) Call New MySqlCommand(testo, sito).ExecuteNonQuery()
            Try
                esegui("DELETE FROM aggiornamenti")
                Assert.Equal("Nessun aggiornamento disponibile", Avviso())
                esegui("INSERT INTO aggiornamenti VALUES ('magazzino2','utente2','segreta','127.0.0.1','http://127.0.0.1/nuova/')")
                Assert.Equal("Database: magazzino2" & vbCrLf & "Utente: utente2" & vbCrLf & "Host: 127.0.0.1" & vbCrLf & "Sito: http://127.0.0.1/nuova/", Avviso())
            Finally
                esegui("DELETE FROM aggiornamenti")
                Registry.LocalMachine.DeleteSubKey(chiave)
            End Try
        End Using
    End Sub

    Private Shared Function Avviso() As String
        Using f As New Global.Aggiornamenti.FRM_Aggiornamenti
            f.Show()
            Return f.Controls.Find("LBL_Aggiornamento", True)(0).Text
        End Using
    End Function
End Class
