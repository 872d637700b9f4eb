' Stands in for System.Data.OleDb.OleDbDataReader and OleDbDataAdapter: rows of SQLite come back typed as
' Jet types them (Long as Int32, Yes/No as Boolean, Date/Time as Date, by the declared column type), and a
' column name a join returns twice is named Table.Column as Jet names it.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbDataReader
        Private ReadOnly cmd As SqliteCommand
        Private ReadOnly r As SqliteDataReader
        Private ReadOnly nomi As String()
        Private ReadOnly tipi As String()
        Private ReadOnly indice As New Dictionary(Of String, Integer)(StringComparer.OrdinalIgnoreCase)
        Private riga As Boolean

        Friend Sub New(cmd As SqliteCommand, r As SqliteDataReader, schema As JetSchema)
            Me.cmd = cmd : Me.r = r
            ReDim nomi(r.FieldCount - 1), tipi(r.FieldCount - 1)
            For i = 0 To nomi.Length - 1
                nomi(i) = Text.RegularExpressions.Regex.Replace(r.GetName(i), ":\d+$", "")
                tipi(i) = JetSchema.Tipo(r.GetDataTypeName(i))
            Next
            Dim doppi = nomi.GroupBy(Function(x) x, StringComparer.OrdinalIgnoreCase).Where(Function(g) g.Count() > 1).Select(Function(g) g.Key).ToList()
            If doppi.Count > 0 Then
                Dim tab = JetSql.Asterischi(cmd.CommandText, schema, nomi.Length)
                If tab Is Nothing Then
                    Dim st = r.GetSchemaTable()
                    tab = Enumerable.Range(0, nomi.Length).Select(Function(i) CStr(If(String.Equals(nomi(i), st.Rows(i)("BaseColumnName") & "", StringComparison.OrdinalIgnoreCase), st.Rows(i)("BaseTableName") & "", ""))).ToArray()
                End If
                For i = 0 To nomi.Length - 1
                    If tab(i) <> "" AndAlso doppi.Contains(nomi(i), StringComparer.OrdinalIgnoreCase) Then nomi(i) = tab(i) & "." & nomi(i)
                Next
            End If
            For i = nomi.Length - 1 To 0 Step -1
                indice(nomi(i)) = i
            Next
        End Sub

        Public Function Read() As Boolean
            riga = r.Read()
            Return riga
        End Function

        Public ReadOnly Property HasRows As Boolean
            Get
                Return r.HasRows
            End Get
        End Property

        Public Sub Close()
            r.Close()
            cmd.Dispose()
        End Sub

        Public ReadOnly Property FieldCount As Integer
            Get
                Return nomi.Length
            End Get
        End Property

        Public Function GetName(i As Integer) As String
            Return nomi(i)
        End Function

        ''' <summary>By name as Jet gives it; a bare name that only exists as Table.name finds the first of those.</summary>
        Public Function GetOrdinal(name As String) As Integer
            If indice.ContainsKey(name) Then Return indice(name)
            For i = 0 To nomi.Length - 1
                If nomi(i).EndsWith("." & name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Throw New IndexOutOfRangeException(name)
        End Function

        Public Function GetValue(i As Integer) As Object
            If Not riga Then Throw New InvalidOperationException("No data exists for the row/column.")
            Return JetValori.Letto(r, i, tipi(i))
        End Function

        Public Function GetFieldType(i As Integer) As Type
            Select Case tipi(i)
                Case "T" : Return GetType(String)
                Case "I" : Return GetType(Integer)
                Case "S" : Return GetType(Short)
                Case "R" : Return GetType(Double)
                Case "B" : Return GetType(Boolean)
                Case "D" : Return GetType(DateTime)
            End Select
            Dim v = If(riga, GetValue(i), DBNull.Value)
            Return If(Convert.IsDBNull(v), GetType(String), v.GetType())
        End Function

        Public Function IsDBNull(i As Integer) As Boolean
            Return r.IsDBNull(i)
        End Function

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Default Public ReadOnly Property Item(i As Integer) As Object
            Get
                Return GetValue(i)
            End Get
        End Property
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        ''' <summary>Adds the rows to the table, adding the columns it lacks; opens and closes a closed connection as OleDb does.</summary>
        Public Function Fill(dataTable As DataTable) As Integer
            Dim conn = SelectCommand.Connection, chiusa = conn.State <> ConnectionState.Open
            If chiusa Then conn.Open()
            Dim r = SelectCommand.ExecuteReader(), righe As New List(Of Object())
            Try
                While r.Read()
                    Dim v(r.FieldCount - 1) As Object
                    For i = 0 To v.Length - 1 : v(i) = r(i) : Next
                    righe.Add(v)
                End While
                Dim colonne(r.FieldCount - 1) As DataColumn
                For i = 0 To colonne.Length - 1
                    Dim n = r.GetName(i)
                    If dataTable.Columns.Contains(n) Then
                        colonne(i) = dataTable.Columns(n)
                    Else
                        Dim k = i, tipo = r.GetFieldType(i), primo = righe.Select(Function(x) x(k)).FirstOrDefault(Function(x) Not Convert.IsDBNull(x))
                        If tipo Is GetType(String) AndAlso primo IsNot Nothing Then tipo = primo.GetType()
                        colonne(i) = dataTable.Columns.Add(n, tipo)
                    End If
                Next
                dataTable.BeginLoadData()
                For Each v In righe
                    Dim a(dataTable.Columns.Count - 1) As Object
                    For i = 0 To v.Length - 1 : a(colonne(i).Ordinal) = v(i) : Next
                    dataTable.LoadDataRow(a, True)
                Next
                dataTable.EndLoadData()
                Return righe.Count
            Finally
                r.Close()
                If chiusa Then conn.Close()
            End Try
        End Function
    End Class

End Namespace
