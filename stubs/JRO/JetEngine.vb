' Stands in for JRO.JetEngine (Microsoft Jet and Replication Objects) as FRM_CompattaDatabase uses it:
' CompactDatabase writes a compacted copy of the database named by the source connection string's
' Data Source into the file named by the destination's, here with SQLite's VACUUM INTO. As Jet, it needs the
' source closed by everyone else: leaving WAL mode fails if another connection is open, and otherwise leaves
' no -wal file to be applied to the copy the caller puts in place of the source.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.JRO

    Public Class JetEngine

        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
            Using conn As New SqliteConnection("Data Source=" & FileDatabase(SourceConnection) & ";FailIfMissing=True;Journal Mode=Delete;Default Timeout=1")
                conn.Open()
                Using cmd As New SqliteCommand("VACUUM INTO @destinazione", conn)
                    cmd.Parameters.AddWithValue("@destinazione", FileDatabase(Destconnection))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

        Private Shared Function FileDatabase(ByVal Connessione As String) As String
            Dim b As New DbConnectionStringBuilder
            b.ConnectionString = Connessione
            Return Replace(b("Data Source"), "\", IO.Path.DirectorySeparatorChar)
        End Function
    End Class

End Namespace
