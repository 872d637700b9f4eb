Imports System.Data
Imports System.Data.OleDb
Imports MySql.Data
Imports MySql.Data.MySqlClient
Public Class CLS_Export

    ''' <summary>
    ''' Opened by New from strConn and closed only by ChiudiConnessione, so create the object before
    ''' calling EliminaTuttiArticoli, EliminaTuttiAgenti, EsportaMysqlNew, EsportaArticoli or
    ''' EsportaAnagrafica, whose commands run on it, and call ChiudiConnessione afterwards.
    ''' </summary>
    Dim myconnection As New OleDbConnection(strConn)

    ''' <summary>
    ''' Progress counter, public so it can be read from outside. The export loops reset it to 0 and
    ''' add one after each source row, whether or not the insert worked. SincronizzaDb instead sets
    ''' it to the zero-based index of the row in progress.
    ''' </summary>
    Public IndexArrivato As Long
    ''' <summary>
    ''' Set to the table being processed by EsportaMysqlNew2, EsportaMysqlNew and SincronizzaDb,
    ''' alongside IndexArrivato and NumRecordTabella.
    ''' </summary>
    Public NomeTabella As String
    ''' <summary>
    ''' Total rows for the current run. EsportaMysqlNew2 takes it from the filled DataTable, so
    ''' filters count. EsportaMysqlNew takes it from an unfiltered count(*), so a Filtro can leave
    ''' IndexArrivato ending below it.
    ''' </summary>
    Public NumRecordTabella As Long

    Private ConOledb As New System.Data.OleDb.OleDbConnection

    Function SetGUID(ByVal Guid As Integer) As Integer
        Dim appoggio As OleDb.OleDbConnection
        Dim con1 As New CLS_Connessioni



        ' Uses a private connection opened from strConn rather than myconnection, so this method
        ' works whether or not the class connection is open; it is closed at the end.
        appoggio = New System.Data.OleDb.OleDbConnection()
        appoggio.ConnectionString = strConn
        appoggio.Open()

        If FTPguid <> "" Then
            ' With no WHERE clause, every row of servers receives the same guid value.
            strsql = "Update servers set [guid] = ('" & Guid & "')"
            Dim CMD As OleDb.OleDbCommand = New OleDb.OleDbCommand(strsql, appoggio)

            CMD.ExecuteNonQuery()
            SetGUID = Guid
        Else
            SetGUID = CInt(FTPguid)


        End If
        appoggio.Close()
    End Function
    ''' <summary>
    ''' Filtro is raw SQL condition text added after " and ". For example, Filtro "CodArticolo=5"
    ''' gives "DELETE * From Articoli where 1=1  and CodArticolo=5". An empty Filtro deletes every
    ''' row. The command runs on myconnection, which must already be open.
    ''' </summary>
    Public Sub EliminaTuttiArticoli(Optional ByVal Filtro As String = "")
        ' The constant "where 1=1" lets an optional condition always be joined with " and "
        ' without checking whether a WHERE already exists.
        strsql = "DELETE * From Articoli where 1=1 "
        If Filtro <> "" Then
            strsql = strsql & " and " & Filtro
        End If
        Dim cmd As New OleDbCommand(strsql, myconnection)

        cmd.ExecuteNonQuery()
        If Err.Number <> 0 Then

            Err.Raise(Err.Number, "CLS_Export.cancellarticolo", "Attenzione L'articolo portrebbe essere condiviso con altri dati si consiglia di cancellare prima i dati correlati")

        End If

    End Sub

    ''' <summary>
    ''' Same pattern as EliminaTuttiArticoli, on Agenti. Filtro is raw SQL appended after " and ",
    ''' and an empty Filtro removes every agent.
    ''' </summary>
    Public Sub EliminaTuttiAgenti(Optional ByVal Filtro As String = "")

        strsql = "DELETE * From Agenti where 1=1 "

        If Filtro <> "" Then
            strsql = strsql & " and " & Filtro
        End If

        Dim cmd As New OleDbCommand(strsql, myconnection)

        Try


            cmd.ExecuteNonQuery()
        Catch ex As Exception
            ' Any failure is raised again with this fixed source and message, so the caller loses
            ' the provider's own message text.
            Err.Raise(Err.Number, "CLS_Export.EliminaTuttiAgenti", "Attenzione L'agente portrebbe essere condiviso con altri dati si consiglia di cancellare prima i dati correlati")
        End Try
    End Sub
    ''' <summary>
    ''' Opens its own MySQL connection from strmysqlconn and deletes rows from the named table. For
    ''' example, tabella "Clienti" with Filtro "Id&gt;10" gives "DELETE From Clienti where 1=1  and
    ''' Id&gt;10". Both export methods call it with no filter, which empties the target table before
    ''' re-inserting.
    ''' </summary>
    Public Sub PulisciTabellaMysql(ByVal tabella As String, ByVal strmysqlconn As String, Optional ByVal Filtro As String = "")
        Dim ConMysql As New MySqlConnection


        Dim Cmdmysql As MySqlCommand

        ConMysql.ConnectionString = strmysqlconn
        ConMysql.Open()

        strsql = "DELETE From " & tabella & " where 1=1 "

        If Filtro <> "" Then
            strsql = strsql & " and " & Filtro
        End If

        Cmdmysql = New MySqlClient.MySqlCommand(strsql, ConMysql)
        Try


            Cmdmysql.ExecuteNonQuery()
        Catch ex As Exception
            ' Closed here as well as after the Try, because Err.Raise leaves the method and the
            ' later Close would not run.
            ConMysql.Close()
            Err.Raise(Err.Number, "CLS_Export.Elimina", "Attenzione La tabella portrebbe essere condivisa con altri dati si consiglia di cancellare prima i dati correlati")
        End Try
        ConMysql.Close()
        ConMysql = Nothing

    End Sub
    ''' <summary>
    ''' Copies a local OleDb table into the same-named MySQL table. It reads the whole source into a
    ''' DataTable over myconnection, chooses the columns from that DataTable minus the skipped list,
    ''' empties the MySQL table, then sends one literal INSERT per row.
    ''' </summary>
    Public Sub EsportaMysqlNew2(ByVal NomeTabella As String, Optional ByVal Filtro As String = "", Optional ByVal ColonnaDaSaltare As String = "", Optional ByVal StrSelect As String = "")

        Dim x As Integer
        Dim f() As String
        Dim i As Integer
        Dim indice As Long
        Dim ValoriParziali As String
        Dim ValoriTotali As String
        Dim ValoreLetto As String
        Dim ParteIntera As String
        Dim Decimali As String
        Dim TipoCampo As String
        Dim Precisione As Integer
        Dim Scala As Integer
        Dim cmdmysql As MySqlCommand
        Dim dt As New DataTable

        Dim AdapOledb As OleDb.OleDbDataAdapter


        ' The constant "1 = 1" condition makes any Filtro a continuation of the WHERE clause.
        strsql = "SELECT * FROm " & NomeTabella & " where  1 = 1 "


        If Filtro <> "" Then
            ' Filtro is appended with no separator, so it must carry its own leading "and". For
            ' example, "and Attivo=True" gives "SELECT * FROm T where  1 = 1 and Attivo=True".
            strsql = strsql & Filtro
        End If
        If StrSelect <> "" Then
            ' A non-empty StrSelect replaces the whole query, Filtro included. NomeTabella still
            ' names the MySQL table that is emptied and filled.
            strsql = StrSelect
        End If

        AdapOledb = New OleDb.OleDbDataAdapter(strsql, myconnection)
        AdapOledb.Fill(dt)
        ' Counted after the filter or custom query, so it matches the number of rows the loop
        ' below will visit.
        NumRecordTabella = dt.Rows.Count

        ' Me is needed because the NomeTabella parameter hides the field of the same name.
        Me.NomeTabella = NomeTabella

        IndexArrivato = 0

        ' Splitting "" returns a single empty element, so with no skip list no real column
        ' matches. The names are compared case-insensitively but not trimmed: "Id, Note" skips
        ' "Id" but not "Note", because of the leading space.
        f = Split(ColonnaDaSaltare, ",")

        For i = 0 To dt.Columns.Count - 1
            For x = 0 To f.Length - 1
                ' On a match, GoTo jumps past the append, so the column never enters the name
                ' list.
                If UCase(dt.Columns(i).ToString) = UCase(f(x)) Then
                    GoTo ColonnaSuccessiva
                End If
            Next
            ValoriParziali = ValoriParziali & dt.Columns(i).ToString & ","
ColonnaSuccessiva:
        Next
        ' Drops the trailing comma. If every column was skipped the string is empty, and Mid with
        ' length -1 throws ArgumentException.
        ValoriParziali = Mid(ValoriParziali, 1, Len(ValoriParziali) - 1)


        Dim c As New OleDb.OleDbConnection
        c.ConnectionString = strConn
        c.Open()
        Dim ObjConnessione As New CLS_Connessioni
        Dim strConnMySql As String
        ' Only the ConnMysql string is taken from CLS_Connessioni; the object is released at once.
        strConnMySql = ObjConnessione.ConnMysql
        ObjConnessione = Nothing

        ' The bound of 70 has no effect, because the Split on the next line replaces the array
        ' with one element per kept column.
        Dim NomiColonne(70) As String

        NomiColonne = Split(ValoriParziali, ",")
        Dim ConMysql As New MySqlConnection

        ConMysql.ConnectionString = strConnMySql
        ConMysql.Open()
        ' Runs on its own connection with no filter, so the whole MySQL table is emptied even when
        ' Filtro or StrSelect limit the source rows.
        PulisciTabellaMysql(NomeTabella, strConnMySql)
        For x = 0 To dt.Rows.Count - 1


            For i = 0 To NomiColonne.Length - 1



                ' Null and blank values are left out of both the column list and the value list,
                ' so MySQL applies its column default for them.
                If IsDBNull(dt.Rows(x).Item(NomiColonne(i))) Then
                    Continue For
                End If

                ' Trim converts any non-string value to text first, so numbers and dates also pass
                ' through this blank check.
                If Trim(dt.Rows(x).Item(NomiColonne(i))) = "" Then
                    Continue For

                End If


                ValoreLetto = dt.Rows(x).Item(NomiColonne(i))
                ' Doubles single quotes so text keeps valid SQL literal syntax. For example,
                ' O'Neil becomes O''Neil inside '...'.
                ValoreLetto = Trim(Replace(ValoreLetto, "'", "''"))

                ' The full type name, such as "System.Int32", has "System." removed on the next
                ' step, leaving "Int32".
                TipoCampo = dt.Columns(NomiColonne(i)).DataType.ToString

                ' SE E un campo numerico
                TipoCampo = Replace(TipoCampo, "System.", "")

                ' InStr looks for the type name inside the fixed list, not the other way round.
                ' "String" is found in "STRING", and "Int32" is found inside the numeric list.
                If InStr(UCase("string"), UCase(TipoCampo)) > 0 Then

                    ValoriTotali = ValoriTotali & "'" & ValoreLetto & "',"

                ElseIf InStr(UCase("Integer Int16 Int32 Int64 Double long Single Decimal"), UCase(TipoCampo)) > 0 Then


                    ' Numeric text goes through ConvNumItaMysql and is written unquoted.
                    ValoreLetto = ConvNumItaMysql(ValoreLetto)
                    ValoriTotali = ValoriTotali & "" & ValoreLetto & ","

                ElseIf InStr(UCase("date DateTime"), UCase(TipoCampo)) > 0 Then

                    ' Keeps the first ten characters and changes slashes to dashes. For example,
                    ' text shaped like dd/mm/yyyy hh:mm:ss becomes dd-mm-yyyy before formatting.
                    ValoreLetto = Replace(Left(ValoreLetto, 10), "/", "-")
                    ' Only a date whose text is a bare number takes the numeric route; ordinary
                    ' date text goes to FormattaDataIng.
                    If IsNumeric(ValoreLetto) = True Then

                        ValoriTotali = ValoriTotali & "'" & ConvNumItaMysql(ValoreLetto) & "',"
                    Else
                        ValoriTotali = ValoriTotali & "'" & FormattaDataIng(ValoreLetto) & "',"
                    End If

                ElseIf InStr(UCase("Boolean"), UCase(TipoCampo)) > 0 Then

                    ' A Boolean is written as its text, True or False, with no quotes.
                    ValoriTotali = ValoriTotali & "" & ValoreLetto & ","


                Else

                    ' Any type not in these lists, for example Byte() or Guid, is dropped from the
                    ' INSERT for that row.
                    Continue For
                End If
                ' Decimali gathers the names of the columns actually written, in the same order as
                ' ValoriTotali, so names and values stay paired.
                Decimali = Decimali & NomiColonne(i) & ","
            Next
            indice = indice + 1
            ' Removes the trailing commas. A row whose columns are all null or blank leaves both
            ' strings empty, and Mid then throws outside the Try.
            Decimali = Mid(Decimali, 1, Len(Decimali) - 1)
            ValoriTotali = Mid(ValoriTotali, 1, Len(ValoriTotali) - 1)

            ' A string column holding exactly True or False also loses its quotes here, since both
            ' cases produce the same text.
            ValoriTotali = Replace(ValoriTotali, "'True'", "True")
            ValoriTotali = Replace(ValoriTotali, "'False'", "False")

            Dim Err2 As Exception
            strsql = "insert into " & NomeTabella & "(" & Decimali & ") values  (" & ValoriTotali & ")"
            cmdmysql = New MySqlClient.MySqlCommand(strsql, ConMysql)
            ' An insert error is caught and kept only in Err2. The row is skipped and the loop
            ' goes on to the next one.
            Try

                cmdmysql.ExecuteNonQuery()

            Catch ex As Exception
                Err2 = ex
                Dim SsS As String
                SsS = ""


            End Try
            Decimali = ""
            ValoriTotali = ""
            ' Lets the Windows Forms message loop run between rows, so the UI can repaint during a
            ' long export.
            Application.DoEvents()
            IndexArrivato = IndexArrivato + 1


        Next
        dt.Clear()
        If c.State = ConnectionState.Open Then
            c.Close()

        End If



        ConMysql.Close()
        ConMysql = Nothing
        c.Close()
        c = Nothing

    End Sub


    ''' <summary>
    ''' Same per-row INSERT logic as EsportaMysqlNew2, but it streams the source through a data
    ''' reader on a separate connection. The column list comes from the MySQL target table, so every
    ''' MySQL column not skipped must also exist in the source, otherwise rd.Item throws
    ''' IndexOutOfRangeException. Source columns that MySQL lacks are ignored.
    ''' </summary>
    Public Sub EsportaMysqlNew(ByVal NomeTabella As String, Optional ByVal Filtro As String = "", Optional ByVal ColonnaDaSaltare As String = "")
        ' The count runs on myconnection and ignores Filtro.
        Dim cmd As New OleDbCommand("SELECT count(*) FROm " & NomeTabella, myconnection)


        NumRecordTabella = CInt(cmd.ExecuteScalar)
        Me.NomeTabella = NomeTabella

        IndexArrivato = 0


        Dim ValoriParziali As String
        Dim ValoriTotali As String
        Dim indice As Long
        Dim c As New OleDbConnection
        c.ConnectionString = strConn
        c.Open()
        Dim ValoreLetto As String

        Dim ParteIntera As String
        Dim Decimali As String
        Dim TipoCampo As String

        Dim Precisione As Integer
        Dim Scala As Integer
        Dim CmdMySql As MySqlClient.MySqlCommand

        Dim ObjConnessione As New CLS_Connessioni
        Dim strConnMySql As String
        strConnMySql = ObjConnessione.ConnMysql
        ObjConnessione = Nothing

        Dim CmdOledb As New OleDbCommand
        Dim rd As OleDbDataReader

        Dim NomiColonneDaSaltare() As String

        ' The MySQL table is emptied before the source query even runs.
        PulisciTabellaMysql(NomeTabella, strConnMySql)

        strsql = "select * from " & NomeTabella & " where  1 = 1 "

        If Filtro <> "" Then
            ' As in EsportaMysqlNew2, Filtro is appended with no separator and must start with its
            ' own "and".
            strsql = strsql & Filtro
        End If

        CmdOledb.CommandType = CommandType.Text
        CmdOledb.CommandText = strsql
        CmdOledb.Connection = c

        ' The reader holds connection c, which is why c is separate from myconnection.
        rd = CmdOledb.ExecuteReader
        Dim Delimitatore As String

        ' Column names come from the MySQL schema minus ColonnaDaSaltare, joined with commas.
        ValoriParziali = RestituisciColonneMysql(NomeTabella, ColonnaDaSaltare, strConnMySql)


        Dim NomiColonne(70) As String

        NomiColonne = Split(ValoriParziali, ",")
        Dim ConMysql As New MySqlConnection

        ConMysql.ConnectionString = strConnMySql
        ConMysql.Open()

        While rd.Read

            For i As Integer = 0 To NomiColonne.Length - 1


                If IsDBNull(rd.Item(NomiColonne(i))) Then
                    Continue For
                End If


                If Trim(rd.Item((NomiColonne(i)))) = "" Then
                    Continue For

                End If
                ValoreLetto = rd.Item(NomiColonne(i))
                ValoreLetto = Trim(Replace(ValoreLetto, "'", "''"))
                ' GetFieldType(...).Name already gives the short name, such as "Int32", so no
                ' "System." prefix needs removing here.
                TipoCampo = rd.GetFieldType(rd.GetOrdinal(NomiColonne(i))).Name

                ' Same type lists as EsportaMysqlNew2: each type name is searched for inside the
                ' constant list.
                If InStr(UCase("string"), UCase(TipoCampo)) > 0 Then

                    ValoriTotali = ValoriTotali & "'" & ValoreLetto & "',"

                ElseIf InStr(UCase("Integer Int16 Int32 Int64 Double long Single Decimal"), UCase(TipoCampo)) > 0 Then


                    ValoreLetto = ConvNumItaMysql(ValoreLetto)
                    ValoriTotali = ValoriTotali & "" & ValoreLetto & ","

                ElseIf InStr(UCase("date DateTime"), UCase(TipoCampo)) > 0 Then

                    ValoreLetto = Replace(Left(ValoreLetto, 10), "/", "-")
                    If IsNumeric(ValoreLetto) = True Then

                        ValoriTotali = ValoriTotali & "'" & ConvNumItaMysql(ValoreLetto) & "',"
                    Else
                        ValoriTotali = ValoriTotali & "'" & FormattaDataIng(ValoreLetto) & "',"
                    End If

                ElseIf InStr(UCase("Boolean"), UCase(TipoCampo)) > 0 Then

                    ValoriTotali = ValoriTotali & "" & ValoreLetto & ","


                Else

                    Continue For
                End If
                Decimali = Decimali & NomiColonne(i) & ","
            Next

            indice = indice + 1
            Decimali = Mid(Decimali, 1, Len(Decimali) - 1)
            ValoriTotali = Mid(ValoriTotali, 1, Len(ValoriTotali) - 1)

            ValoriTotali = Replace(ValoriTotali, "'True'", "True")
            ValoriTotali = Replace(ValoriTotali, "'False'", "False")



            Dim Err2 As Exception
            ' Builds the statement from the columns this row actually had values for. For example,
            ' "insert into T(Id,Nome) values  (3,'Rossi')".
            strsql = "insert into " & NomeTabella & "(" & Decimali & ") values  (" & ValoriTotali & ")"
            CmdMySql = New MySqlClient.MySqlCommand(strsql, ConMysql)
            Try

                ' Failures are swallowed as in EsportaMysqlNew2, and IndexArrivato still advances.
                CmdMySql.ExecuteNonQuery()

            Catch ex As Exception
                Err2 = ex
                Dim SsS As String
                SsS = ""

            End Try
            Decimali = ""
            ValoriTotali = ""
            Application.DoEvents()
            IndexArrivato = IndexArrivato + 1


        End While
        ' Closed before c, because the reader keeps the connection busy while it is open.
        rd.Close()

        If c.State = ConnectionState.Open Then
            c.Close()

        End If


        ConMysql.Close()
        ConMysql = Nothing
        c.Close()
        c = Nothing

    End Sub

    ''' <summary>
    ''' Returns the MySQL table's column names, comma-joined, minus any listed in ColonneDaSaltare
    ''' (case-insensitive). The "where 1=2" query returns no rows, but the reader still exposes
    ''' FieldCount and GetName, so the schema is read without moving any data.
    ''' </summary>
    Function RestituisciColonneMysql(ByVal NomeTabella As String, Optional ByVal ColonneDaSaltare As String = "", Optional ByVal strconMysql As String = "") As String
        Dim ValoriParziali As String

        Dim ConMySql As New MySqlConnection

        Dim CMDmysql As MySqlCommand
        ConMySql.ConnectionString = strconMysql
        ConMySql.Open()

        strsql = "Select * from " & NomeTabella & " where 1=2"

        CMDmysql = New MySqlCommand
        CMDmysql.CommandType = CommandType.Text
        CMDmysql.CommandText = strsql
        CMDmysql.Connection = ConMySql
        Dim RdMysql As MySqlDataReader
        RdMysql = CMDmysql.ExecuteReader

        ' Read returns False because the query has no rows; the schema calls below do not need a
        ' current row.
        RdMysql.Read()

        Dim ArrayColonneDaSaltare() As String = Split(ColonneDaSaltare, ",")

        For i As Integer = 0 To RdMysql.FieldCount - 1
            For x As Long = 0 To ArrayColonneDaSaltare.Length - 1

                If UCase(RdMysql.GetName(i)) = UCase(ArrayColonneDaSaltare(x)) Then
                    GoTo ColonnaSuccessiva

                End If

            Next
            ValoriParziali = ValoriParziali & RdMysql.GetName(i) & ","

ColonnaSuccessiva:
        Next

        Dim colonnesenzadatabase As String

        ' If every column is skipped, ValoriParziali is empty and Mid with length -1 throws
        ' ArgumentException.
        colonnesenzadatabase = Mid(ValoriParziali, 1, Len(ValoriParziali) - 1)

        RdMysql.Close()

        ConMySql.Close()


        Return colonnesenzadatabase


    End Function

    ''' <summary>
    ''' Reads every Articoli row over myconnection and passes each one to EsportaArticoliSuMysql.
    ''' The MySQL table is not cleared here, so rows are added to what it already holds.
    ''' </summary>
    Public Sub EsportaArticoli(Optional ByVal progress As ProgressBar = Nothing, Optional ByVal Stato As Label = Nothing)

        Dim MyComand As New OleDbCommand
        MyComand.CommandType = CommandType.Text
        strsql = " SELECT * from Articoli "
        MyComand.CommandText = strsql

        MyComand.Connection = myconnection
        Dim MyReader As OleDbDataReader
        MyReader = MyComand.ExecuteReader

        Dim CLSAnag As New CLS_Articoli

        ' The maximum comes from a separate count, plus one.
        If progress IsNot Nothing Then progress.Maximum = CLSAnag.RestituisciNumeroArticoli("") + 1

        CLSAnag.ChiudiCOnnessione()
        CLSAnag = Nothing

        Dim LettoreCorrente As OleDbDataReader

        While MyReader.Read()

            ' The status text is a resource string followed by "value di maximum".
            If Stato IsNot Nothing AndAlso progress IsNot Nothing Then Stato.Text = My.Resources._CLS_Export.AggiornamentoArticolirecord & progress.Value & " di " & progress.Maximum
            ' ProgressBar.Value throws ArgumentOutOfRangeException if it goes past Maximum. The
            ' margin is one more row than the count above returned.
            If progress IsNot Nothing Then progress.Value = progress.Value + 1
            LettoreCorrente = MyReader

            ' A new MySQL connection is opened and closed for every row. This keeps each insert
            ' independent but adds a connect per record.
            Dim MySqlConn As New MySqlConnection
            Dim CON As New CLS_Connessioni
            Dim strConnMysql As String
            strConnMysql = CON.ConnMysql
            CON = Nothing
            MySqlConn.ConnectionString = strConnMysql
            MySqlConn.Open()

            ' The reader is passed while positioned on the current row, and the callee reads its
            ' columns by name.
            EsportaArticoliSuMysql(MyReader, MySqlConn)

            MySqlConn.Close()
            MySqlConn = Nothing
            LettoreCorrente = Nothing
        End While
        If Stato IsNot Nothing Then Stato.Text = ""
        ' Resets the bar and clears the label once all rows are done.
        If progress IsNot Nothing Then progress.Value = progress.Minimum
        MyReader.Close()

    End Sub


    ''' <summary>
    ''' Turns the reader's current row into one INSERT on Articoli. Database null becomes 0 for
    ''' numbers and "" for text. A column is included only when its value is non-zero or non-empty,
    ''' so zero prices, zero stock or empty notes are not written and MySQL applies its defaults.
    ''' </summary>
    Private Sub EsportaArticoliSuMysql(ByVal reader As OleDbDataReader, ByVal mysqlConn As MySqlConnection)


        Dim a As String
        Dim CodArticolo As Long
        Dim Articolo As String
        Dim CodiceBarre As String
        Dim datainserimento As String
        Dim DataUltimaModifica As String
        Dim DataScadenza As String

        Dim Listino1 As Double
        Dim Listino2 As Double
        Dim Listino3 As Double
        Dim Listino4 As Double
        Dim Listino5 As Double
        Dim Listino6 As Double
        Dim RicaricoBase As Long
        Dim Descrizione As String
        Dim CodPosiz As Long
        Dim CodMerc As Long
        Dim CodSottoMerc As Long
        Dim UnitaMisura As String
        Dim QtaUnitaMisura As Double
        Dim ColliPerPacco As Double
        Dim NoteArticolo As String
        Dim Giacenza As Long
        Dim CodMagazzino As Long
        Dim ScortaMinima As Long
        Dim CodArt As String
        Dim CodFornitore As Long
        Dim ValutaAcquisto As String
        Dim PrezzoAcquisto As Double
        Dim CodIva As Long
        Dim PrezzoVendita As Double
        Dim ValutaVendita As String
        Dim Iva As Double
        Dim Capienza As String
        Dim Peso As Double


        ' IIf evaluates both branches, so the column is read twice. Converting the resulting
        ' Object to Long fails if the column holds non-numeric text.
        CodArticolo = IIf(IsDBNull(reader.Item("codarticolo")), 0, reader.Item("codarticolo"))
        ' Concatenating with "" turns a database null into an empty string, so text fields never
        ' hold DBNull.
        Descrizione = reader.Item("Descrizione") & ""
        CodiceBarre = reader.Item("CodiceBarre") & ""
        CodPosiz = IIf(IsDBNull(reader.Item("RcodPosizMagazzino")), 0, reader.Item("RcodPosizMagazzino"))
        UnitaMisura = reader.Item("UnitaMisura") & ""
        Peso = IIf(IsDBNull(reader.Item("Peso")), 0, reader.Item("Peso"))
        Capienza = reader.Item("Capienza") & ""
        CodMerc = IIf(IsDBNull(reader.Item("RcodCatmerceologica")), 0, reader.Item("RcodCatmerceologica"))
        CodSottoMerc = IIf(IsDBNull(reader.Item("RcodSottoCatMerceologica")), 0, reader.Item("RcodSottoCatMerceologica"))

        datainserimento = reader.Item("DataInserimento") & ""
        DataUltimaModifica = reader.Item("DataUltimaModifica") & ""

        CodFornitore = IIf(IsDBNull(reader.Item("RcodFornitore")), 0, reader.Item("RcodFornitore"))
        PrezzoAcquisto = IIf(IsDBNull(reader.Item("PrezzoAcquisto")), 0, reader.Item("PrezzoAcquisto"))
        RicaricoBase = IIf(IsDBNull(reader.Item("RicaricoBase")), 0, reader.Item("RicaricoBase"))
        PrezzoVendita = IIf(IsDBNull(reader.Item("PrezzoVendita")), 0, reader.Item("PrezzoVendita"))
        Iva = IIf(IsDBNull(reader.Item("Iva")), 0, reader.Item("Iva"))
        NoteArticolo = reader.Item("NoteArticolo") & ""
        DataScadenza = reader.Item("DataScadenza") & ""
        Giacenza = IIf(IsDBNull(reader.Item("Giacenza")), 0, reader.Item("Giacenza"))
        ScortaMinima = IIf(IsDBNull(reader.Item("ScortaMinima")), 0, reader.Item("ScortaMinima"))
        CodMagazzino = IIf(IsDBNull(reader.Item("RcodMagazzino")), 0, reader.Item("RcodMagazzino"))

        ' CodiceArticolo receives the same source column as CodArticolo, as text. A value of 42 is
        ' written to both CodArticolo and CodiceArticolo.
        CodArt = reader.Item("codarticolo") & ""

        Listino1 = IIf(IsDBNull(reader.Item("Listino1")), 0, reader.Item("Listino1"))
        Listino2 = IIf(IsDBNull(reader.Item("Listino2")), 0, reader.Item("Listino2"))
        Listino3 = IIf(IsDBNull(reader.Item("Listino3")), 0, reader.Item("Listino3"))
        Listino4 = IIf(IsDBNull(reader.Item("Listino4")), 0, reader.Item("Listino4"))
        Listino5 = IIf(IsDBNull(reader.Item("Listino5")), 0, reader.Item("Listino5"))
        Listino6 = IIf(IsDBNull(reader.Item("Listino6")), 0, reader.Item("Listino6"))

        Dim CMd As New MySqlCommand()
        CMd.Connection = mysqlConn


        ' Descrizione is always the first column, so every later addition can begin with a comma.
        Dim NomiColonne As String = "Descrizione"
        Dim ValoriTotali As String = "@Descrizione"
        ' Text fields are bound as parameters. The numeric ones below are concatenated into the
        ' SQL, some quoted and some not, and their text follows the current culture's number
        ' formatting.
        CMd.Parameters.AddWithValue("@Descrizione", Descrizione)

        If CodArticolo <> 0 Then
            NomiColonne = NomiColonne & ",CodArticolo"
            ValoriTotali = ValoriTotali & ",'" & CodArticolo & "'"
        End If

        If CodiceBarre <> "" Then
            NomiColonne = NomiColonne & ",CodiceBarre"
            ValoriTotali = ValoriTotali & ",@CodiceBarre"
            CMd.Parameters.AddWithValue("@CodiceBarre", CodiceBarre)
        End If
        If CodPosiz <> 0 Then
            NomiColonne = NomiColonne & ",RcodPosizMagazzino"
            ValoriTotali = ValoriTotali & "," & CodPosiz & ""
        End If
        If CodMagazzino <> 0 Then
            NomiColonne = NomiColonne & ",RcodMagazzino"
            ValoriTotali = ValoriTotali & "," & CodMagazzino & ""
        End If

        If CodArt <> "" Then
            NomiColonne = NomiColonne & ",CodiceArticolo"
            ValoriTotali = ValoriTotali & ",@CodiceArticolo"
            CMd.Parameters.AddWithValue("@CodiceArticolo", CodArt)
        End If
        If UnitaMisura <> "" Then
            NomiColonne = NomiColonne & ",UnitaMisura"
            ValoriTotali = ValoriTotali & ",@UnitaMisura"
            CMd.Parameters.AddWithValue("@UnitaMisura", UnitaMisura)
        End If
        If Peso <> 0 Then
            NomiColonne = NomiColonne & ",Peso"
            ValoriTotali = ValoriTotali & ",'" & Peso & "'"
        End If

        If Capienza <> "" Then
            NomiColonne = NomiColonne & ",Capienza"
            ValoriTotali = ValoriTotali & ",@Capienza"
            CMd.Parameters.AddWithValue("@Capienza", Capienza)
        End If

        If CodMerc <> 0 Then
            NomiColonne = NomiColonne & ",RcodCatmerceologica"
            ValoriTotali = ValoriTotali & "," & CodMerc & ""
        End If
        If CodSottoMerc <> 0 Then
            NomiColonne = NomiColonne & ",RcodSottoCatMerceologica"
            ValoriTotali = ValoriTotali & "," & CodSottoMerc & ""
        End If
        If datainserimento <> "" Then
            NomiColonne = NomiColonne & ",DataInserimento"
            ValoriTotali = ValoriTotali & ",@DataInserimento"
            CMd.Parameters.AddWithValue("@DataInserimento", datainserimento)
        End If
        If DataUltimaModifica <> "" Then
            NomiColonne = NomiColonne & ",DataUltimaModifica"
            ValoriTotali = ValoriTotali & ",@DataUltimaModifica"
            CMd.Parameters.AddWithValue("@DataUltimaModifica", DataUltimaModifica)
        End If

        If CodFornitore <> 0 Then
            NomiColonne = NomiColonne & ",RcodFornitore"
            ValoriTotali = ValoriTotali & ",'" & CodFornitore & "'"
        End If
        If PrezzoAcquisto <> 0 Then
            NomiColonne = NomiColonne & ",PrezzoAcquisto"
            ValoriTotali = ValoriTotali & ",'" & PrezzoAcquisto & "'"
        End If
        If RicaricoBase <> 0 Then
            NomiColonne = NomiColonne & ",RicaricoBase"
            ValoriTotali = ValoriTotali & ",'" & RicaricoBase & "'"
        End If

        If PrezzoVendita <> 0 Then
            NomiColonne = NomiColonne & ",PrezzoVendita"
            ValoriTotali = ValoriTotali & ",'" & PrezzoVendita & "'"
        End If
        If Iva <> 0 Then
            NomiColonne = NomiColonne & ",Iva"
            ValoriTotali = ValoriTotali & ",'" & Iva & "'"
        End If
        If NoteArticolo <> "" Then
            NomiColonne = NomiColonne & ",NoteArticolo"
            ValoriTotali = ValoriTotali & ",@NoteArticolo"
            CMd.Parameters.AddWithValue("@NoteArticolo", NoteArticolo)
        End If
        If DataScadenza <> "" Then
            NomiColonne = NomiColonne & ",DataScadenza"
            ValoriTotali = ValoriTotali & ",@DataScadenza"
            CMd.Parameters.AddWithValue("@DataScadenza", DataScadenza)
        End If
        If Giacenza <> 0 Then
            NomiColonne = NomiColonne & ",Giacenza"
            ValoriTotali = ValoriTotali & ",'" & Giacenza & "'"
        End If

        If ScortaMinima <> 0 Then
            NomiColonne = NomiColonne & ",ScortaMinima"
            ValoriTotali = ValoriTotali & ",'" & ScortaMinima & "'"
        End If

        If Listino1 <> 0 Then
            NomiColonne = NomiColonne & ",Listino1"
            ValoriTotali = ValoriTotali & ",'" & Listino1 & "'"
        End If

        If Listino2 <> 0 Then
            NomiColonne = NomiColonne & ",Listino2"
            ValoriTotali = ValoriTotali & ",'" & Listino2 & "'"
        End If
        If Listino3 <> 0 Then
            NomiColonne = NomiColonne & ",Listino3"
            ValoriTotali = ValoriTotali & ",'" & Listino3 & "'"
        End If
        If Listino4 <> 0 Then
            NomiColonne = NomiColonne & ",Listino4"
            ValoriTotali = ValoriTotali & ",'" & Listino4 & "'"
        End If

        If Listino5 <> 0 Then
            NomiColonne = NomiColonne & ",Listino5"
            ValoriTotali = ValoriTotali & ",'" & Listino5 & "'"
        End If

        If Listino6 <> 0 Then
            NomiColonne = NomiColonne & ",Listino6"
            ValoriTotali = ValoriTotali & ",'" & Listino6 & "'"
        End If


        ' For example, Descrizione "Vite", codarticolo 42 and everything else empty give "insert
        ' into Articoli
        ' (Descrizione,CodArticolo,CodiceArticolo)values(@Descrizione,'42',@CodiceArticolo)".
        strsql = "insert into Articoli (" & NomiColonne & ")values(" & ValoriTotali & ")"

        CMd.CommandText = strsql

        ' There is no Try, so a failure propagates out of EsportaArticoli and ends its loop at
        ' this row.
        CMd.ExecuteNonQuery()


    End Sub


    ''' <summary>
    ''' Same loop as EsportaArticoli over every Anagrafica row. The Boolean flags are used only to
    ''' size the progress bar through RestituisciNumeroAnagrafiche; the SELECT does not filter on
    ''' them.
    ''' </summary>
    Public Sub EsportaAnagrafica(Optional ByVal progress As ProgressBar = Nothing,
                                 Optional ByVal Stato As Label = Nothing, _
                                 Optional ByVal fornitore As Boolean = False, _
                                 Optional ByVal Trasportatore As Boolean = False, _
                                 Optional ByVal Anagrafiche As Boolean = False, _
                                 Optional ByVal Mediatore As Boolean = False, _
                                 Optional ByVal Vettore As Boolean = False, _
                                 Optional ByVal Cliente As Boolean = False, _
                                 Optional ByVal Personale As Boolean = False, _
                                 Optional ByVal agente As Boolean = False)

        Dim MyComand As New OleDbCommand
        MyComand.CommandType = CommandType.Text
        strsql = " SELECT * from Anagrafica "
        MyComand.CommandText = strsql

        MyComand.Connection = myconnection
        Dim MyReader As OleDbDataReader
        MyReader = MyComand.ExecuteReader

        Dim CLSAnag As New CLS_Anagrafiche

        ' The bar's maximum is the flag-filtered count plus one, while the loop visits every row
        ' of the table.
        If progress IsNot Nothing Then progress.Maximum = CLSAnag.RestituisciNumeroAnagrafiche("", fornitore, Trasportatore, Anagrafiche, Mediatore, Vettore, Cliente, Personale, agente) + 1

        CLSAnag.ChiudiCOnnessione()
        CLSAnag = Nothing

        Dim LettoreCorrente As OleDbDataReader

        While MyReader.Read()

            If Stato IsNot Nothing AndAlso progress IsNot Nothing Then Stato.Text = My.Resources._CLS_Export.AggiornamentoAnagraficarecord & progress.Value & " di " & progress.Maximum
            If progress IsNot Nothing Then progress.Value = progress.Value + 1
            LettoreCorrente = MyReader

            Dim MySqlConn As New MySqlConnection
            Dim CON As New CLS_Connessioni
            Dim strConnMysql As String
            strConnMysql = CON.ConnMysql
            CON = Nothing
            MySqlConn.ConnectionString = strConnMysql
            MySqlConn.Open()

            ' A fresh MySQL connection is opened for each row, as in EsportaArticoli.
            EsportaAnagraficaSuMysql(MyReader, MySqlConn)

            MySqlConn.Close()
            MySqlConn = Nothing
            LettoreCorrente = Nothing
        End While
        If Stato IsNot Nothing Then Stato.Text = ""
        If progress IsNot Nothing Then progress.Value = progress.Minimum
        MyReader.Close()

    End Sub
    ''' <summary>
    ''' Builds its INSERT with the same column names and rules as EsportaArticoliSuMysql. The source
    ''' reader must expose every one of those columns, or reader.Item throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private Sub EsportaAnagraficaSuMysql(ByVal reader As OleDbDataReader, ByVal mysqlConn As MySqlConnection)


        Dim a As String
        Dim CodArticolo As Long
        Dim Articolo As String
        Dim CodiceBarre As String
        Dim datainserimento As String
        Dim DataUltimaModifica As String
        Dim DataScadenza As String

        Dim Listino1 As Double
        Dim Listino2 As Double
        Dim Listino3 As Double
        Dim Listino4 As Double
        Dim Listino5 As Double
        Dim Listino6 As Double
        Dim RicaricoBase As Long
        Dim Descrizione As String
        Dim CodPosiz As Long
        Dim CodMerc As Long
        Dim CodSottoMerc As Long
        Dim UnitaMisura As String
        Dim QtaUnitaMisura As Double
        Dim ColliPerPacco As Double
        Dim NoteArticolo As String
        Dim Giacenza As Long
        Dim CodMagazzino As Long
        Dim ScortaMinima As Long
        Dim CodArt As String
        Dim CodFornitore As Long
        Dim ValutaAcquisto As String
        Dim PrezzoAcquisto As Double
        Dim CodIva As Long
        Dim PrezzoVendita As Double
        Dim ValutaVendita As String
        Dim Iva As Double
        Dim Capienza As String
        Dim Peso As Double


        CodArticolo = IIf(IsDBNull(reader.Item("codarticolo")), 0, reader.Item("codarticolo"))
        Descrizione = reader.Item("Descrizione") & ""
        CodiceBarre = reader.Item("CodiceBarre") & ""
        CodPosiz = IIf(IsDBNull(reader.Item("RcodPosizMagazzino")), 0, reader.Item("RcodPosizMagazzino"))
        UnitaMisura = reader.Item("UnitaMisura") & ""
        Peso = IIf(IsDBNull(reader.Item("Peso")), 0, reader.Item("Peso"))
        Capienza = reader.Item("Capienza") & ""
        CodMerc = IIf(IsDBNull(reader.Item("RcodCatmerceologica")), 0, reader.Item("RcodCatmerceologica"))
        CodSottoMerc = IIf(IsDBNull(reader.Item("RcodSottoCatMerceologica")), 0, reader.Item("RcodSottoCatMerceologica"))

        datainserimento = reader.Item("DataInserimento") & ""
        DataUltimaModifica = reader.Item("DataUltimaModifica") & ""

        CodFornitore = IIf(IsDBNull(reader.Item("RcodFornitore")), 0, reader.Item("RcodFornitore"))
        PrezzoAcquisto = IIf(IsDBNull(reader.Item("PrezzoAcquisto")), 0, reader.Item("PrezzoAcquisto"))
        RicaricoBase = IIf(IsDBNull(reader.Item("RicaricoBase")), 0, reader.Item("RicaricoBase"))
        PrezzoVendita = IIf(IsDBNull(reader.Item("PrezzoVendita")), 0, reader.Item("PrezzoVendita"))
        Iva = IIf(IsDBNull(reader.Item("Iva")), 0, reader.Item("Iva"))
        NoteArticolo = reader.Item("NoteArticolo") & ""
        DataScadenza = reader.Item("DataScadenza") & ""
        Giacenza = IIf(IsDBNull(reader.Item("Giacenza")), 0, reader.Item("Giacenza"))
        ScortaMinima = IIf(IsDBNull(reader.Item("ScortaMinima")), 0, reader.Item("ScortaMinima"))
        CodMagazzino = IIf(IsDBNull(reader.Item("RcodMagazzino")), 0, reader.Item("RcodMagazzino"))

        CodArt = reader.Item("codarticolo") & ""

        Listino1 = IIf(IsDBNull(reader.Item("Listino1")), 0, reader.Item("Listino1"))
        Listino2 = IIf(IsDBNull(reader.Item("Listino2")), 0, reader.Item("Listino2"))
        Listino3 = IIf(IsDBNull(reader.Item("Listino3")), 0, reader.Item("Listino3"))
        Listino4 = IIf(IsDBNull(reader.Item("Listino4")), 0, reader.Item("Listino4"))
        Listino5 = IIf(IsDBNull(reader.Item("Listino5")), 0, reader.Item("Listino5"))
        Listino6 = IIf(IsDBNull(reader.Item("Listino6")), 0, reader.Item("Listino6"))

        Dim CMd As New MySqlCommand()
        CMd.Connection = mysqlConn


        ' Starting with Descrizione keeps the column and value lists non-empty and lets each
        ' optional part begin with a comma.
        Dim NomiColonne As String = "Descrizione"
        Dim ValoriTotali As String = "@Descrizione"
        CMd.Parameters.AddWithValue("@Descrizione", Descrizione)

        If CodArticolo <> 0 Then
            NomiColonne = NomiColonne & ",CodArticolo"
            ValoriTotali = ValoriTotali & ",'" & CodArticolo & "'"
        End If

        If CodiceBarre <> "" Then
            NomiColonne = NomiColonne & ",CodiceBarre"
            ValoriTotali = ValoriTotali & ",@CodiceBarre"
            CMd.Parameters.AddWithValue("@CodiceBarre", CodiceBarre)
        End If
        If CodPosiz <> 0 Then
            NomiColonne = NomiColonne & ",RcodPosizMagazzino"
            ValoriTotali = ValoriTotali & "," & CodPosiz & ""
        End If
        If CodMagazzino <> 0 Then
            NomiColonne = NomiColonne & ",RcodMagazzino"
            ValoriTotali = ValoriTotali & "," & CodMagazzino & ""
        End If

        If CodArt <> "" Then
            NomiColonne = NomiColonne & ",CodiceArticolo"
            ValoriTotali = ValoriTotali & ",@CodiceArticolo"
            CMd.Parameters.AddWithValue("@CodiceArticolo", CodArt)
        End If
        If UnitaMisura <> "" Then
            NomiColonne = NomiColonne & ",UnitaMisura"
            ValoriTotali = ValoriTotali & ",@UnitaMisura"
            CMd.Parameters.AddWithValue("@UnitaMisura", UnitaMisura)
        End If
        If Peso <> 0 Then
            NomiColonne = NomiColonne & ",Peso"
            ValoriTotali = ValoriTotali & ",'" & Peso & "'"
        End If

        If Capienza <> "" Then
            NomiColonne = NomiColonne & ",Capienza"
            ValoriTotali = ValoriTotali & ",@Capienza"
            CMd.Parameters.AddWithValue("@Capienza", Capienza)
        End If

        If CodMerc <> 0 Then
            NomiColonne = NomiColonne & ",RcodCatmerceologica"
            ValoriTotali = ValoriTotali & "," & CodMerc & ""
        End If
        If CodSottoMerc <> 0 Then
            NomiColonne = NomiColonne & ",RcodSottoCatMerceologica"
            ValoriTotali = ValoriTotali & "," & CodSottoMerc & ""
        End If
        If datainserimento <> "" Then
            NomiColonne = NomiColonne & ",DataInserimento"
            ValoriTotali = ValoriTotali & ",@DataInserimento"
            CMd.Parameters.AddWithValue("@DataInserimento", datainserimento)
        End If
        If DataUltimaModifica <> "" Then
            NomiColonne = NomiColonne & ",DataUltimaModifica"
            ValoriTotali = ValoriTotali & ",@DataUltimaModifica"
            CMd.Parameters.AddWithValue("@DataUltimaModifica", DataUltimaModifica)
        End If

        If CodFornitore <> 0 Then
            NomiColonne = NomiColonne & ",RcodFornitore"
            ValoriTotali = ValoriTotali & ",'" & CodFornitore & "'"
        End If
        If PrezzoAcquisto <> 0 Then
            NomiColonne = NomiColonne & ",PrezzoAcquisto"
            ValoriTotali = ValoriTotali & ",'" & PrezzoAcquisto & "'"
        End If
        If RicaricoBase <> 0 Then
            NomiColonne = NomiColonne & ",RicaricoBase"
            ValoriTotali = ValoriTotali & ",'" & RicaricoBase & "'"
        End If

        If PrezzoVendita <> 0 Then
            NomiColonne = NomiColonne & ",PrezzoVendita"
            ValoriTotali = ValoriTotali & ",'" & PrezzoVendita & "'"
        End If
        If Iva <> 0 Then
            NomiColonne = NomiColonne & ",Iva"
            ValoriTotali = ValoriTotali & ",'" & Iva & "'"
        End If
        If NoteArticolo <> "" Then
            NomiColonne = NomiColonne & ",NoteArticolo"
            ValoriTotali = ValoriTotali & ",@NoteArticolo"
            CMd.Parameters.AddWithValue("@NoteArticolo", NoteArticolo)
        End If
        If DataScadenza <> "" Then
            NomiColonne = NomiColonne & ",DataScadenza"
            ValoriTotali = ValoriTotali & ",@DataScadenza"
            CMd.Parameters.AddWithValue("@DataScadenza", DataScadenza)
        End If
        If Giacenza <> 0 Then
            NomiColonne = NomiColonne & ",Giacenza"
            ValoriTotali = ValoriTotali & ",'" & Giacenza & "'"
        End If

        If ScortaMinima <> 0 Then
            NomiColonne = NomiColonne & ",ScortaMinima"
            ValoriTotali = ValoriTotali & ",'" & ScortaMinima & "'"
        End If

        If Listino1 <> 0 Then
            NomiColonne = NomiColonne & ",Listino1"
            ValoriTotali = ValoriTotali & ",'" & Listino1 & "'"
        End If

        If Listino2 <> 0 Then
            NomiColonne = NomiColonne & ",Listino2"
            ValoriTotali = ValoriTotali & ",'" & Listino2 & "'"
        End If
        If Listino3 <> 0 Then
            NomiColonne = NomiColonne & ",Listino3"
            ValoriTotali = ValoriTotali & ",'" & Listino3 & "'"
        End If
        If Listino4 <> 0 Then
            NomiColonne = NomiColonne & ",Listino4"
            ValoriTotali = ValoriTotali & ",'" & Listino4 & "'"
        End If

        If Listino5 <> 0 Then
            NomiColonne = NomiColonne & ",Listino5"
            ValoriTotali = ValoriTotali & ",'" & Listino5 & "'"
        End If

        If Listino6 <> 0 Then
            NomiColonne = NomiColonne & ",Listino6"
            ValoriTotali = ValoriTotali & ",'" & Listino6 & "'"
        End If


        strsql = "insert into Articoli (" & NomiColonne & ")values(" & ValoriTotali & ")"

        CMd.CommandText = strsql

        ' No Try here either, so an error stops the EsportaAnagrafica loop.
        CMd.ExecuteNonQuery()


    End Sub

    ''' <summary>
    ''' Reconciles a MySQL table with local data. Each row of DT is updated in MySQL when its key
    ''' appears in DTMysql and inserted otherwise. Then every DTMysql row whose key is missing from
    ''' a fresh read of the local table is deleted. DT and DTMysql must have the key column at the
    ''' same position.
    ''' </summary>
    Function SincronizzaDb(ByVal DT As DataTable, ByVal DTMysql As DataTable, ByVal NomeTabella As String, ByVal conn1 As OleDbConnection, ByVal MysqlConn As MySqlConnection) As String


        Dim Strinsert As String
        Dim StrUpdate As String
        Dim strValue As String
        Dim CMD As MySqlCommand
        Dim CMDUPdate As MySqlCommand
        Dim IndexCampoChiave As Short

        Strinsert = " INSERT INTO " & NomeTabella & "  ("
        StrUpdate = " UPDATE " & NomeTabella & " SET "
        strValue = " VALUES ("

        ' SE NON AUTO INCREMENT VUOL DIRE CHE LA CHIAVE PRIMARIA è SUL PRIMO CAMPO
        IndexCampoChiave = 0
        ' The key is the last column flagged AutoIncrement or Unique, or column 0 if none is.
        ' Those flags are set only when the DataTable was loaded with schema information. For
        ' example, with Id AutoIncrement at 0 and Codice Unique at 2, index 2 wins because the
        ' loop keeps the last match.
        For i As Short = 0 To DT.Columns.Count - 1

            If DT.Columns(i).AutoIncrement = True Then
                IndexCampoChiave = i

            End If
            If DT.Columns(i).Unique = True Then
                IndexCampoChiave = i

            End If
        Next
        ' Builds an INSERT with one @name placeholder per column, in column order, using Caption
        ' for the names.
        For i As Short = 0 To DT.Columns.Count - 1
            Strinsert = Strinsert & " " & DT.Columns(i).Caption & ","
            strValue = strValue & "@" & DT.Columns(i).ColumnName & ","

        Next
        Strinsert = Mid(Strinsert, 1, Len(Strinsert) - 1)
        strValue = Mid(strValue, 1, Len(strValue) - 1)

        Strinsert = Strinsert & " )"
        Strinsert = Strinsert & strValue & ")"

        For i As Short = 0 To DT.Columns.Count - 1

            If i <> IndexCampoChiave Then
                StrUpdate = StrUpdate & " " & DT.Columns(i).Caption & "=?,"


            End If

        Next
        StrUpdate = Mid(StrUpdate, 1, Len(StrUpdate) - 1)


        ' ADESSO POPOLIAMO I DATI
        CMD = New MySqlCommand(Strinsert, MysqlConn)
        CMDUPdate = New MySqlCommand(StrUpdate, MysqlConn)

        Dim s As String
        For i As Short = 0 To DT.Columns.Count - 1
            s = DT.Columns(i).ColumnName

            CMD.Parameters.Add("@" & s, GetOleDbType(DT.Columns(i).DataType))

            If i <> IndexCampoChiave Then
                s = "?"
                CMDUPdate.Parameters.Add(s, GetOleDbType(DT.Columns(i).DataType))
            End If
        Next
        ' Progress for this run is the row count of DT, with IndexArrivato set below to the
        ' zero-based row index.
        NumRecordTabella = DT.Rows.Count

        Me.NomeTabella = NomeTabella
        For i As Integer = 0 To DT.Rows.Count - 1

            IndexArrivato = i

            ' RecordEsiste scans DTMysql linearly for each local row, so the cost grows with the
            ' product of the two row counts.
            If RecordEsiste(DTMysql, DT.Rows(i).Item(IndexCampoChiave), DT.Columns(IndexCampoChiave).Caption) = True Then
                Update(DT, NomeTabella, i, MysqlConn, DT.Columns(IndexCampoChiave).Caption, DT.Rows(i).Item(IndexCampoChiave))

            Else
                Insert(DT, NomeTabella, i, MysqlConn)

            End If

        Next
        ' CANCELLIAMO SU MYSQL I RECORD CHE SONO STATI CANCELLATI IN LOCALE

        Dim DTLocale As New DataTable
        ' Deletions are checked against a full SELECT * of the local table read through conn1, not
        ' against DT.
        DTLocale = Get_DT(NomeTabella, conn1)

        Dim cmdela As New MySqlCommand(strsql, MysqlConn)
        For i As Integer = 0 To DTMysql.Rows.Count - 1

            ' Uses the key position found in DT's columns on DTMysql's columns.
            If RecordEsiste(DTLocale, DTMysql.Rows(i).Item(IndexCampoChiave), DTMysql.Columns(IndexCampoChiave).Caption) = False Then


                ' CMD's text and parameters are replaced for the delete, so the INSERT built above
                ' is not kept on it afterwards.
                CMD.CommandText = "DElete FROM " & NomeTabella & " WHERE " & DTMysql.Columns(IndexCampoChiave).Caption & "=@ValoreChiave"
                CMD.Parameters.Clear()
                CMD.Parameters.AddWithValue("@ValoreChiave", DTMysql.Rows(i).Item(IndexCampoChiave))

                CMD.ExecuteNonQuery()

            End If
        Next

    End Function

    ''' <summary>
    ''' Linear scan that returns True at the first row whose NomeCampo cell equals Codice, and False
    ''' for an empty table. The key value is passed as String, so callers' values are converted to
    ''' text first.
    ''' </summary>
    Private Function RecordEsiste(ByVal DT As DataTable, ByVal Codice As String, ByVal NomeCampo As String) As Boolean
        For i As Integer = 0 To DT.Rows.Count - 1

            If DT.Rows(i).Item(NomeCampo) = Codice Then
                Return True
            End If


        Next


        Return False
    End Function
    ''' <summary>
    ''' Maps a .NET column type to a MySqlDbType for the parameters built in SincronizzaDb. Types
    ''' not listed fall through to Case Else with no Return, so the function yields the enum's
    ''' default value.
    ''' </summary>
    Private Function GetOleDbType(ByVal sysType As System.Type) As MySqlDbType

        Select Case sysType
            Case GetType(String)
                Return MySqlDbType.VarChar
            Case GetType(Int32)
                Return MySqlDbType.Int16
            Case GetType(Boolean)
                Return MySqlDbType.Bit
            Case GetType(DateTime)
                Return MySqlDbType.Date
            Case GetType(Char)
                Return MySqlDbType.VarChar

            Case GetType(Decimal)
                Return MySqlDbType.Decimal
            Case GetType(Double)
                Return MySqlDbType.Double
            Case GetType(Single)
                Return MySqlDbType.Int64
            Case GetType(Byte())
                Return MySqlDbType.Byte
            Case GetType(Guid)
                Return MySqlDbType.VarChar
            Case Else

        End Select


    End Function

    ' Inserisce il record sul Db MySql
    Private Sub Insert(ByVal DT As DataTable, ByVal NomeTabella As String, ByVal i As Integer, ByVal MysqlConn As MySqlConnection)
        ' Holds the current column's name. It is set before the null check so that the name
        ' appended to Decimali matches the value written.
        Dim ValoriParziali As String

        Dim ValoriTotali As String
        Dim CMD As MySqlCommand

        Dim ValoreLetto As String

        Dim ParteIntera As String
        Dim Decimali As String
        Dim TipoCampo As String


        Dim Precisione As Integer
        Dim Scala As Integer

        ' Writes row i of DT with the same null, blank and type rules as EsportaMysqlNew2: null or
        ' blank columns and unlisted types are left out of both lists.
        For x As Integer = 0 To DT.Columns.Count - 1
            ValoriParziali = DT.Columns(x).ColumnName

            If IsDBNull(DT.Rows(i).Item(x)) Then
                Continue For
            End If

            If Trim(DT.Rows(i).Item(x)) = "" Then
                Continue For

            End If


            ValoreLetto = DT.Rows(i).Item(x)
            ' Single quotes are doubled so the value can sit inside a '...' literal.
            ValoreLetto = Trim(Replace(ValoreLetto, "'", "''"))

            TipoCampo = DT.Columns(x).DataType.ToString

            ' SE E un campo numerico
            TipoCampo = Replace(TipoCampo, "System.", "")

            ' InStr looks for the type name inside each constant list; the lists share no names,
            ' so only one branch applies.
            If InStr(UCase("string"), UCase(TipoCampo)) > 0 Then

                ValoriTotali = ValoriTotali & "'" & ValoreLetto & "',"

            ElseIf InStr(UCase("Integer Int16 Int32 Int64 Double long Single Decimal"), UCase(TipoCampo)) > 0 Then


                ValoreLetto = ConvNumItaMysql(ValoreLetto)
                ValoriTotali = ValoriTotali & "" & ValoreLetto & ","

            ElseIf InStr(UCase("date DateTime"), UCase(TipoCampo)) > 0 Then

                ' Keeps the first ten characters with slashes turned to dashes, then formats the
                ' result as in the export methods.
                ValoreLetto = Replace(Left(ValoreLetto, 10), "/", "-")
                If IsNumeric(ValoreLetto) = True Then

                    ValoriTotali = ValoriTotali & "'" & ConvNumItaMysql(ValoreLetto) & "',"
                Else
                    ValoriTotali = ValoriTotali & "'" & FormattaDataIng(ValoreLetto) & "',"
                End If

            ElseIf InStr(UCase("Boolean"), UCase(TipoCampo)) > 0 Then

                ValoriTotali = ValoriTotali & "" & ValoreLetto & ","


            Else

                Continue For
            End If
            Decimali = Decimali & ValoriParziali & ","

        Next

        ' Strips the trailing commas from the name list and the value list. A row with no usable
        ' columns leaves them empty and Mid throws.
        Decimali = Mid(Decimali, 1, Len(Decimali) - 1)
        ValoriTotali = Mid(ValoriTotali, 1, Len(ValoriTotali) - 1)

        ' Unquotes Boolean text, and also any string value that is exactly True or False.
        ValoriTotali = Replace(ValoriTotali, "'True'", "True")
        ValoriTotali = Replace(ValoriTotali, "'False'", "False")

        Dim Err2 As Exception
        strsql = "insert into " & NomeTabella & "(" & Decimali & ") values  (" & ValoriTotali & ")"
        CMD = New MySqlCommand(strsql, MysqlConn)
        Try

            ' Unlike the export loops, the error is rethrown, so SincronizzaDb stops at the first
            ' row that fails to insert.
            CMD.ExecuteNonQuery()

        Catch ex As Exception
            Err2 = ex
            Throw
            Dim SsS As String
            SsS = ""


        End Try
        Decimali = ""
        ValoriTotali = ""
        Application.DoEvents()

    End Sub


    ' Aggiorna il record sul Db MySql
    Private Sub Update(ByVal DT As DataTable, ByVal NomeTabella As String, ByVal i As Integer, ByVal MysqlConn As MySqlConnection, ByVal CampoCodice As String, ByVal ValoreCodice As String)
        ' Holds the current column's name while the SET list is built.
        Dim ValoriParziali As String

        Dim ValoriTotali As String
        Dim ValoreLetto As String

        Dim ParteIntera As String
        Dim Decimali As String
        Dim TipoCampo As String

        Dim Precisione As Integer
        Dim Scala As Integer
        ' Builds "UPDATE T set col='x',n=3," from the non-null, non-blank columns, with the key
        ' column included. Null or blank local values leave the MySQL value unchanged rather than
        ' clearing it.
        strsql = "UPDATE " & NomeTabella & " set "
        For x As Integer = 0 To DT.Columns.Count - 1

            ValoriParziali = DT.Columns(x).ColumnName

            If IsDBNull(DT.Rows(i).Item(x)) Then
                Continue For
            End If
            If Trim(DT.Rows(i).Item(x)) = "" Then
                Continue For

            End If

            ValoreLetto = DT.Rows(i).Item(x)
            ValoreLetto = Trim(Replace(ValoreLetto, "'", "''"))

            TipoCampo = DT.Columns(x).DataType.ToString

            ' SE E un campo numerico
            TipoCampo = Replace(TipoCampo, "System.", "")

            ' Separate Ifs rather than ElseIf, but the four type lists share no names, so at most
            ' one appends per column; other types add nothing.
            If InStr(UCase("string"), UCase(TipoCampo)) > 0 Then
                strsql = strsql & ValoriParziali & "='" & ValoreLetto & "',"
            End If


            If InStr(UCase("Integer Int16 Int32 Int64 Double long Single Decimal"), UCase(TipoCampo)) > 0 Then


                ValoreLetto = ConvNumItaMysql(ValoreLetto)
                strsql = strsql & ValoriParziali & "=" & ValoreLetto & ","

            End If

            If InStr(UCase("date DateTime"), UCase(TipoCampo)) > 0 Then

                ValoreLetto = Replace(Left(ValoreLetto, 10), "/", "-")
                If IsNumeric(ValoreLetto) = True Then

                    strsql = strsql & ValoriParziali & "='" & ConvNumItaMysql(ValoreLetto) & "',"
                Else

                    strsql = strsql & ValoriParziali & "='" & FormattaDataIng(ValoreLetto) & "',"
                End If


            End If

            If InStr(UCase("Boolean"), UCase(TipoCampo)) > 0 Then

                strsql = strsql & ValoriParziali & "=" & ValoreLetto & ","

            End If

        Next

        ' Drops the trailing comma and unquotes True/False text, as in Insert.
        strsql = Mid(strsql, 1, Len(strsql) - 1)
        strsql = Replace(strsql, "'True'", "True")
        strsql = Replace(strsql, "'False'", "False")
        ' The key is bound as a parameter. For example, CampoCodice "Id" and ValoreCodice "7" end
        ' in " WHERE Id=@ValoreCodice" with @ValoreCodice = "7".
        strsql = strsql & " WHERE " & CampoCodice & "=@ValoreCodice"
        Dim CMD As MySqlCommand
        CMD = New MySqlCommand(strsql, MysqlConn)
        CMD.Parameters.AddWithValue("@ValoreCodice", ValoreCodice)
        Dim Err2 As Exception
        Try

            CMD.ExecuteNonQuery()


        Catch ex As Exception
            Err2 = ex
            ' Rethrown, so an update failure ends the synchronisation loop.
            Throw


            Dim S As String
            S = ""
        End Try

        Decimali = ""

        ' Yields to the UI message loop after each updated row.
        Application.DoEvents()
    End Sub


    ''' <summary>
    ''' Fills a DataTable named "Tabella" from _strsql when given, or else from SELECT * on the
    ''' table. A DataAdapter opens a closed connection for Fill and closes it again, so MysqlConn
    ''' may be passed closed. The shared strsql is overwritten either way.
    ''' </summary>
    Function Get_DTMysql(ByVal nometabella As String, ByVal MysqlConn As MySqlConnection, Optional ByVal _strsql As String = "") As DataTable

        Dim DAM As MySqlDataAdapter
        Dim dtmysql As DataTable
        dtmysql = New DataTable("Tabella")
        If _strsql <> "" Then
            strsql = _strsql
        Else
            strsql = "SELECT * FRom " & nometabella
        End If


        DAM = New MySqlDataAdapter(strsql, MysqlConn)
        DAM.Fill(dtmysql)

        Return dtmysql

    End Function

    ''' <summary>
    ''' OleDb counterpart of Get_DTMysql, with the same rules. SincronizzaDb uses it to re-read the
    ''' local table before deleting.
    ''' </summary>
    Function Get_DT(ByVal nometabella As String, ByVal Conn As OleDbConnection, Optional ByVal _strsql As String = "") As DataTable

        Dim DA As OleDbDataAdapter
        Dim dt As DataTable
        dt = New DataTable("Tabella")
        If _strsql <> "" Then
            strsql = _strsql
        Else
            strsql = "SELECT * FRom " & nometabella
        End If


        DA = New OleDbDataAdapter(strsql, Conn)
        DA.Fill(dt)

        Return dt

    End Function

    ''' <summary>
    ''' The argument is stored in ConOledb, but the connection that gets opened is myconnection,
    ''' built from strConn. Every instance therefore holds an open connection until
    ''' ChiudiConnessione is called.
    ''' </summary>
    Public Sub New(ByVal _conn As System.Data.OleDb.OleDbConnection)

        ConOledb = _conn
        myconnection.Open()

    End Sub

    ''' <summary>
    ''' Closes myconnection. Methods that run commands on it need a new instance after this call.
    ''' </summary>
    Public Sub ChiudiConnessione()
        myconnection.Close()

    End Sub


End Class
