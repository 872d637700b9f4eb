Imports Microsoft.Win32
Module Modulo1
    Public strConn As String
    Dim passdb As String = "DB_PASSWORD"
    Public Strsql As String

    Sub New()
        Dim dbq As String
        Try
            Dim RegKey As RegistryKey
            RegKey = Registry.LocalMachine.OpenSubKey("Software\oledb\oledb.ini\Magazzino1")
            dbq = RegKey.GetValue("dbq")
        Catch ex As Exception
        End Try
        strConn = Get_ConnectionString(dbq, passdb)
    End Sub

    Function Get_ConnectionString(ByVal PathDataBase As String, ByVal Password As String) As String
        Get_ConnectionString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & PathDataBase & ";Jet OLEDB:Database Password=" & Password & ";"
    End Function

End Module
