' Stands in for System.Data.OleDb.OleDbConnection, OleDbTransaction and OleDbSchemaGuid of the Access
' (ACE) provider: the Access file named by "Data Source=" is a SQLite database opened through Mono.Data.Sqlite.
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Private Shared Registrate As Boolean
        Friend Sqlite As SqliteConnection
        Friend File As String
        ' readers still open when the connection closes are closed with it, as OleDb does
        Friend Letture As New List(Of SqliteDataReader)
        Private _schema As JetSchema
        Public Property ConnectionString As String

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Sqlite Is Nothing, ConnectionState.Closed, Sqlite.State)
            End Get
        End Property

        Public Sub Open()
            SyncLock GetType(OleDbConnection)
                If Not Registrate Then
                    For Each f In {GetType(JetCDate), GetType(JetYear), GetType(JetDatePart), GetType(JetDateAdd), GetType(JetNow),
                                   GetType(JetFormat), GetType(JetIsNull), GetType(JetLeft), GetType(JetFirst)}
                        SqliteFunction.RegisterFunction(f)
                    Next
                    Registrate = True
                End If
            End SyncLock
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            File = ""
            For Each parte In If(ConnectionString, "").Split(";"c)
                Dim k = parte.IndexOf("="c)
                If k > 0 AndAlso parte.Substring(0, k).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    File = parte.Substring(k + 1).Trim().Trim(""""c)
                End If
            Next
            If Path.DirectorySeparatorChar = "/"c Then File = File.Replace("\"c, "/"c)
            Sqlite = New SqliteConnection("Data Source=" & File & ";FailIfMissing=True;Journal Mode=WAL")
            Sqlite.Open()
            Using cmd As New SqliteCommand("PRAGMA busy_timeout=30000; PRAGMA wal_autocheckpoint=1;", Sqlite)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Close()
            For Each r In Letture
                r.Close()
            Next
            Letture.Clear()
            If Sqlite IsNot Nothing Then Sqlite.Close()
            Sqlite = Nothing
        End Sub

        Friend ReadOnly Property Schema As JetSchema
            Get
                If _schema Is Nothing Then _schema = JetSchema.Di(Sqlite, Path.GetFullPath(File))
                Return _schema
            End Get
        End Property

        Public Function BeginTransaction(Optional isolationLevel As IsolationLevel = IsolationLevel.ReadCommitted) As OleDbTransaction
            Return New OleDbTransaction With {.Sqlite = Sqlite.BeginTransaction()}
        End Function

        ''' <summary>The tables of the file (OleDbSchemaGuid.Tables): TABLE_NAME in column 2, TABLE_TYPE TABLE or VIEW.</summary>
        Public Function GetOleDbSchemaTable(schema As Guid, restrictions As Object()) As DataTable
            Dim dt As New DataTable("Tables")
            For Each c In {"TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "TABLE_TYPE"}
                dt.Columns.Add(c, GetType(String))
            Next
            Using cmd As New SqliteCommand("SELECT name, upper(type) FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite\_%' ESCAPE '\' ORDER BY type, name", Sqlite)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        dt.Rows.Add(DBNull.Value, DBNull.Value, r.GetString(0), r.GetString(1))
                    End While
                End Using
            End Using
            Return dt
        End Function
    End Class

    Public Class OleDbTransaction
        Friend Sqlite As SqliteTransaction

        Public Sub Commit()
            Sqlite.Commit()
        End Sub

        Public Sub Rollback()
            Sqlite.Rollback()
        End Sub
    End Class

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    End Class

End Namespace
