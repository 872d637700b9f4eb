' Stands in for System.Data.OleDb.OleDbCommand, OleDbParameter, OleDbParameterCollection and OleDbType:
' the Jet SQL is rewritten by JetSql and run on SQLite; parameters bind by position, "?" and "@name" alike.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Double] = 5
        [Date] = 7
        [Boolean] = 11
        VarChar = 200
    End Enum

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
        Friend Tipo As OleDbType

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            ParameterName = name : Me.Value = value
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend Lista As New List(Of OleDbParameter)

        Public Function Add(p As OleDbParameter) As OleDbParameter
            Lista.Add(p)
            Return p
        End Function

        Public Function Add(name As String, type As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter With {.ParameterName = name, .Tipo = type})
        End Function

        Public Function AddWithValue(name As String, value As Object) As OleDbParameter
            Return Add(New OleDbParameter(name, value))
        End Function

        Public Sub AddRange(values As OleDbParameter())
            Lista.AddRange(values)
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property CommandType As CommandType = CommandType.Text
        Public Property Connection As OleDbConnection
        Public Property Transaction As OleDbTransaction
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, Optional connection As OleDbConnection = Nothing)
            CommandText = cmdText : Me.Connection = connection
        End Sub

        Public Sub Prepare()
        End Sub

        ''' <summary>The SQLite command for the rewritten text, with the parameters converted for their columns.</summary>
        Private Function Comando() As SqliteCommand
            If Connection Is Nothing OrElse Connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("ExecuteReader requires an open and available Connection.")
            End If
            Dim tipi As New List(Of String)
            Dim cmd As New SqliteCommand(JetSql.Traduci(CommandText, Connection.Schema, tipi), Connection.Sqlite)
            Dim p = Parameters.Lista
            For i = 0 To Math.Min(tipi.Count, p.Count) - 1
                cmd.Parameters.Add(New SqliteParameter With {.Value = JetValori.PerColonna(p(i).Value, p(i).Tipo, tipi(i))})
            Next
            Return cmd
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using cmd = Comando()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Dim cmd = Comando()
            Dim r = cmd.ExecuteReader()
            Connection.Letture.Add(r)
            Return New OleDbDataReader(cmd, r, Connection.Schema)
        End Function

        Public Function ExecuteScalar() As Object
            Dim r = ExecuteReader()
            Try
                Return If(r.Read(), r(0), Nothing)
            Finally
                r.Close()
            End Try
        End Function
    End Class

End Namespace
