Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports Mono.Data.Sqlite
Imports Xunit

' Every test that touches the database works on the one file the program opens, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>A fresh Magazzino.accdb from Magazzino.sql where the program looks for it (Application.StartupPath).</summary>
Public Module BaseDati
    Public ReadOnly Property File As String
        Get
            Return Path.Combine(Application.StartupPath, "Magazzino.accdb")
        End Get
    End Property

    Public Sub Nuova()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("it-IT")
        For Each f In {File, File & "-wal", File & "-shm"}
            If IO.File.Exists(f) Then IO.File.Delete(f)
        Next
        Dim schema = Path.Combine(Path.GetDirectoryName(New Uri(GetType(Magazzino.CLS_Articoli).Assembly.CodeBase).LocalPath), "Magazzino.sql")
        Dim p = Process.Start(New ProcessStartInfo("sqlite3", """" & File & """") With {.UseShellExecute = False, .RedirectStandardInput = True})
        p.StandardInput.Write(IO.File.ReadAllText(schema))
        p.StandardInput.Close()
        p.WaitForExit()
    End Sub

    ''' <summary>Runs SQLite SQL on the file directly (dates as 'yyyy-MM-dd HH:mm:ss'); returns the first value.</summary>
    Public Function Sql(testo As String) As Object
        Using c As New SqliteConnection("Data Source=" & File & ";Journal Mode=WAL")
            c.Open()
            Using cmd As New SqliteCommand(testo, c)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
