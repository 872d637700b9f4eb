Imports Microsoft.Win32
Module Modulo1
    Public strConn As String
    Dim passdb As String = "DB_PASSWORD"
    Public Strsql As String

    ''' <summary>
    ''' Module constructor runs once, before any member is first used, and fills strConn from the
    ''' dbq path of the Magazzino1 ODBC entry under HKLM.
    ''' </summary>
    Sub New()
        Dim dbq As String
        Try
            Using RegKey As RegistryKey = Registry.LocalMachine.OpenSubKey("Software\ODBC\ODBC.INI\Magazzino1")
                If RegKey Is Nothing Then Throw New InvalidOperationException("Chiave di registro Magazzino1 non trovata.")
                ' GetValue returns Nothing when dbq is absent, which the next check turns into an
                ' exception.
                dbq = RegKey.GetValue("dbq")
                If dbq Is Nothing Then Throw New InvalidOperationException("Valore dbq non trovato nel registro.")
            End Using
        Catch ex As Exception
            ' Errors are only traced, not rethrown, so construction goes on to build strConn.
            System.Diagnostics.Trace.TraceError("Lettura percorso database dal registro non riuscita: " & ex.ToString())
        End Try
        strConn = Get_ConnectionString(dbq, passdb)
    End Sub

    Function Get_ConnectionString(ByVal PathDataBase As String, ByVal Password As String) As String
        ' Example: path C:\m.accdb gives Data Source=C:\m.accdb followed by the password clause.
        Get_ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & PathDataBase & ";Jet OLEDB:Database Password=" & Password & ";"
    End Function

End Module
