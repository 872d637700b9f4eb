''' <summary>
''' Copies table contents between two databases reached by separate OleDb connection strings.
''' PulisciTabella empties a target table, and InserisciTuttoStringaNoparametri reads rows from the
''' source, asks RestituisciColonne for the column names of NomeTabella minus any to skip, and
''' writes each row into the target as a literal insert statement. Each method opens and closes its
''' own connections. The insert method only adds rows, so calling PulisciTabella first replaces the
''' target contents.
''' </summary>
Public Class CLS_TrasferimentoDati

    Public Sub PulisciTabella(ByVal NomeTabella As String, ByVal strConnAggionamento As String)
        Dim myconnection As OleDb.OleDbConnection
        Dim mycommand As OleDb.OleDbCommand
        myconnection = New OleDb.OleDbConnection
        myconnection.ConnectionString = strConnAggionamento
        myconnection.Open()


        ' Deletes every row of the named table, with no filter, on the connection string given by
        ' the caller.
        strsql = "DELETE FROM " & NomeTabella

        mycommand = New OleDb.OleDbCommand(strsql, myconnection)
        mycommand.ExecuteNonQuery()
        myconnection.Close()
        myconnection = Nothing
    End Sub

    Public Sub InserisciTuttoStringaNoparametri(ByVal NomeTabella As String, Optional ByVal Filtro As String = "", Optional ByVal TabellaDestinazione As String = "", Optional ByVal ColonnaDaSaltare As String = "", Optional ByVal StrConnDB_Daprelevare As String = "", Optional ByVal StrConnAgg As String = "")

        Dim myaccessConnection As New System.Data.OleDb.OleDbConnection

        Dim mycommand As System.Data.OleDb.OleDbCommand
        Dim myreader As System.Data.OleDb.OleDbDataReader
        Dim ElencoColonne As String
        Dim ColonneTabella As String
        Dim ValoriColonneTabella As String

        Dim Ndati As Long = 0
        Dim Ndati_Ins As Long = 0
        Dim valore As String

        ' Source rows are read from TabellaDestinazione, defaulting to NomeTabella, while the
        ' column names come from NomeTabella in the source database and the insert targets
        ' NomeTabella, so the table read must contain every returned column name.
        If TabellaDestinazione = "" Then TabellaDestinazione = NomeTabella
        myaccessConnection.ConnectionString = StrConnDB_Daprelevare
        myaccessConnection.Open()

        mycommand = New System.Data.OleDb.OleDbCommand
        ' The fixed 1 = 1 lets Filtro be appended as it is, so a filter must begin with its own
        ' AND, e.g. " AND Codice > 10".
        strsql = "select * from " & TabellaDestinazione & " where  1 = 1 "


        If Filtro <> "" Then
            strsql = strsql & Filtro
        End If

        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = strsql
        mycommand.Connection = myaccessConnection
        myreader = mycommand.ExecuteReader
        ElencoColonne = RestituisciColonne(NomeTabella, ColonnaDaSaltare, StrConnDB_Daprelevare)
        Dim ColonneReader As String() = New String(20) {}
        ColonneReader = Split(ElencoColonne, ",")
        '
        '       Ciclo di lettura delle righe della tabella
        '

        Dim Impostaconnessione As New OleDb.OleDbConnection
        Dim mycommandlocal As OleDb.OleDbCommand
        Impostaconnessione.ConnectionString = StrConnAgg
        ' One target connection is opened for the whole loop and used for every insert.
        Impostaconnessione.Open()
        Do While myreader.Read
            For i As Integer = 0 To ColonneReader.Length - 1
                ' Null values and values blank after trimming are left out of both the column list
                ' and the value list, so the target column gets whatever the database gives an
                ' omitted column.
                If IsDBNull(myreader(ColonneReader(i))) Then
                Else
                    If Trim(myreader(ColonneReader(i))) = "" Then
                    Else
                        valore = myreader(ColonneReader(i))
                        ' Doubling single quotes keeps a value such as l'articolo inside its SQL
                        ' quotes: it is written as 'l''articolo'.
                        valore = Trim(Replace(valore, "'", "''"))

                        '
                        ' Deve aggiungere le apici alle colonne stringa e data
                        '
                        Dim myTypeName As String = myreader.GetFieldType(myreader.GetOrdinal(ColonneReader(i))).Name
                        ' Each type test checks whether the .NET type name occurs inside the
                        ' listed words: String matches here, Int32 or Double in the number list,
                        ' DateTime in the date list and Boolean in the last test.
                        If InStr(UCase("string"), UCase(myTypeName)) > 0 Then
                            ValoriColonneTabella = ValoriColonneTabella & "'" & valore & "',"
                        End If
                        If InStr(UCase("Integer Int16 Int32 Int64 Double long Single"), UCase(myTypeName)) > 0 Then
                            ' Numbers read under Italian settings carry a decimal comma, which SQL reads as a list separator.
                            ValoriColonneTabella = ValoriColonneTabella & "" & ConvNumItaMysql(valore) & ","
                        End If

                        If InStr(UCase("date DateTime"), UCase(myTypeName)) > 0 Then
                            ' Dates are passed as text to cdate, leaving their parsing to the
                            ' target database.
                            ValoriColonneTabella = ValoriColonneTabella & "cdate('" & valore & "'),"
                        End If
                        If InStr(UCase("Boolean"), UCase(myTypeName)) > 0 Then
                            ' Boolean values go in as the text of the value, True or False,
                            ' without quotes.
                            ValoriColonneTabella = ValoriColonneTabella & "" & valore & ","
                        End If
                        ColonneTabella = ColonneTabella & ColonneReader(i) & ","

                    End If
                End If
                Ndati = Ndati + 1
            Next
            Ndati_Ins = Ndati_Ins + 1
            ' Both lists end with a comma from the loop, so the last character is cut off:
            ' Nome,Prezzo, becomes Nome,Prezzo.
            ColonneTabella = Mid(ColonneTabella, 1, Len(ColonneTabella) - 1)
            ValoriColonneTabella = Mid(ValoriColonneTabella, 1, Len(ValoriColonneTabella) - 1)
            ' toglie gli apici ai valori booleani
            ValoriColonneTabella = Replace(ValoriColonneTabella, "'True'", "True")
            ValoriColonneTabella = Replace(ValoriColonneTabella, "'False'", "False")

            strsql = "insert into " & NomeTabella & "(" & ColonneTabella & ") values  (" & ValoriColonneTabella & ")"
            mycommandlocal = New OleDb.OleDbCommand(strsql, Impostaconnessione)
            Dim Messaggio As String
            Try

                ' A failed insert is reported in a message box and the loop moves on to the next
                ' row, so a failing row does not stop the copy.
                mycommandlocal.ExecuteNonQuery()
            Catch ex As Exception
                Messaggio = "Errore, attenzione si sta cercando di inserire un record che potrebbe avere dei riferimenti ad altre tabelle non inserite " & vbCrLf & _
                            " inserire prima le tabelle collegate e riprovare " & vbCrLf & _
                            "Messaggio di errore: " & vbCrLf & _
                             " " & ex.ToString

                MsgBox(Messaggio, MsgBoxStyle.Critical, "Inserimento database")
            End Try

            ' Both lists are reset so the next row starts from empty strings instead of adding to
            ' this row's columns.
            ColonneTabella = ""
            ValoriColonneTabella = ""
        Loop
        myreader.Close()
        If myaccessConnection.State = ConnectionState.Open Then
            myaccessConnection.Close()
        End If
        Impostaconnessione.Close()
        Impostaconnessione = Nothing
        myaccessConnection.Close()
        myaccessConnection = Nothing
    End Sub


    Public Function RestituisciColonne(ByVal NomeTabella As String, Optional ByVal ColonneDaSaltare As String = "", Optional ByVal strconnAcc As String = "") As String

        Dim myaccessConnection As New System.Data.OleDb.OleDbConnection
        Dim ColonneTabella As String

        myaccessConnection.ConnectionString = strconnAcc
        myaccessConnection.Open()

        Dim mycommand As System.Data.OleDb.OleDbCommand
        Dim myreader As System.Data.OleDb.OleDbDataReader

        '
        '       Crea la stringa sql generiche, questa parte può differire molto in base alle strutture delle tabelle
        '
        '

        strsql = "Select * from " & NomeTabella & " where 1=2"
        mycommand = New System.Data.OleDb.OleDbCommand
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = strsql
        mycommand.Connection = myaccessConnection
        ' The 1=2 condition returns no rows, so the reader carries only the table's schema;
        ' FieldCount and GetName still give every column.
        myreader = mycommand.ExecuteReader

        myreader.Read()

        '
        '       Impostazione della stringa delle Colonne
        '

        'Colonne da ignorare nel database da aggiornare
        Dim ColonneDaIgnorare() As String
        ' An empty ColonneDaSaltare splits into one empty name, which matches no column, so every
        ' column is kept.
        ColonneDaIgnorare = Split(ColonneDaSaltare, ",")
        For i As Integer = 0 To myreader.FieldCount - 1


            '
            ' esclusione delle colonne della tabella che si devono saltare in sede di trasferimento dati
            '
            Dim Salta As Boolean = False
            For j As Long = 0 To ColonneDaIgnorare.Length - 1

                If UCase(myreader.GetName(i)) = UCase(ColonneDaIgnorare(j)) Then
                    Salta = True
                    Exit For
                End If
            Next
            If Not Salta Then
                ColonneTabella = ColonneTabella & myreader.GetName(i) & ","
            End If
        Next
        ' Names are compared without regard to case: for columns ID, Nome, Prezzo and
        ' ColonneDaSaltare "id", the loop builds Nome,Prezzo, and the trailing comma is cut to
        ' give Nome,Prezzo.
        RestituisciColonne = Mid(ColonneTabella, 1, Len(ColonneTabella) - 1)

        myreader.Close()

        myaccessConnection.Close()

    End Function
End Class
