' Maintains rows of the ecom_spesepagcorrieri table, which pair a carrier code with a payment code
' and hold limit, fixed, excess, percentage and calculation-base values. The constructor opens one
' OleDb connection that every method reuses, and it stays open until ChiudiConnessione is called.
' The public string fields are a shared buffer: CercaSpesaPagamento fills them from one row, while
' Inserisci and Modifica read them to build their statements. CaricaLista writes straight into a
' ListView instead. Carrier and payment descriptions come from inner joins with Corrieri and
' pagament, so a row without a match in both tables is not returned.
Imports MySql.Data.MySqlClient
Public Class CLS_SpesePagamentoCorrieri

    ''' <summary>
    ''' Opened in the constructor and shared by every query; nothing in the class reopens it after
    ''' ChiudiConnessione.
    ''' </summary>
    Private ConOledb As OleDb.OleDbConnection
    ''' <summary>
    ''' Values are kept as text. For Inserisci, an empty string means "not set", and the column is
    ''' then left out of the statement.
    ''' </summary>
    Public RcodCorriere As String
    Public Rcodpagamento As String
    Public ImportoLImite As String
    Public SpesaFissa As String
    Public EccedenzaImporto As String

    Public SpesaPercentuale As String
    Public BaseDiCalcolo As String
    ''' <summary>
    ''' Filled only by CercaSpesaPagamento from the joined tables; Inserisci and Modifica never
    ''' write these two.
    ''' </summary>
    Public descPagamento As String
    Public DescCorriere As String

    ''' <summary>
    ''' Copies the row whose CodicePagamento matches into the public fields. Each returned row
    ''' overwrites the fields, so with several matches the last one wins. With no match, the fields
    ''' keep whatever they held before.
    ''' </summary>
    Public Sub CercaSpesaPagamento(ByVal CodicePagamento As Long)
        Dim strsql As String
        Dim rs As OleDb.OleDbDataReader
        Dim cmdTemp As New OleDb.OleDbCommand

        ' The key is a Long, so concatenating it adds only digits to the statement.
        strsql = "SELECT Corrieri.DescCOrriere, pagament.descpag, ecom_spesepagcorrieri.* FROM (ecom_spesepagcorrieri INNER JOIN  Corrieri ON ecom_spesepagcorrieri.RcodCorriere = Corrieri.CodCorriere) INNER JOIN pagament ON  ecom_spesepagcorrieri.RcodPagamento = pagament.codpagam where CodicePagamento=" & CodicePagamento

        cmdTemp.CommandType = CommandType.Text
        cmdTemp.CommandText = strsql
        cmdTemp.Connection = ConOledb
        rs = cmdTemp.ExecuteReader

        Do While rs.Read
            ' Appending an empty string turns a DBNull column into "" under VB's & operator, so
            ' these fields never receive a null.
            RcodCorriere = rs.Item("RcodCorriere") & ""
            Rcodpagamento = rs.Item("Rcodpagamento") & ""
            ImportoLImite = rs.Item("ImportoLImite") & ""
            SpesaFissa = rs.Item("SpesaFissa") & ""
            EccedenzaImporto = rs.Item("EccedenzaImporto") & ""
            SpesaPercentuale = rs.Item("SpesaPercentuale") & ""
            BaseDiCalcolo = rs.Item("BaseDiCalcolo") & ""
            descPagamento = rs("descpag") & ""
            DescCorriere = rs("DescCOrriere") & ""
        Loop
        rs.Close()
    End Sub

    ''' <summary>
    ''' Builds an INSERT that lists only the non-empty fields. Example: with RcodCorriere "3",
    ''' SpesaFissa "5" and the rest empty, it runs Insert into ecom_spesepagcorrieri
    ''' (RcodCorriere,SpesaFissa ) values(?,?) with the parameters "3" and "5".
    ''' </summary>
    Public Sub Inserisci()
        Dim strsql As String
        Dim cmdTemp As OleDb.OleDbCommand
        Dim cmpTxt As String
        Dim ValTxt As String
        Dim Parametri As New List(Of String)

        'Inserimento spesa pagamento

        'Impostazione corriere
        If RcodCorriere <> "" Then
            cmpTxt = cmpTxt & "RcodCorriere,"
            ValTxt = ValTxt & "?,"
            Parametri.Add(RcodCorriere)
        End If
        'Impostazione pagamento
        If Rcodpagamento <> "" Then
            cmpTxt = cmpTxt & "Rcodpagamento,"
            ValTxt = ValTxt & "?,"
            Parametri.Add(Rcodpagamento)
        End If
        'Impostazione spesa fissa
        If SpesaFissa <> "" Then
            cmpTxt = cmpTxt & "SpesaFissa,"
            ValTxt = ValTxt & "?,"
            Parametri.Add(SpesaFissa)
        End If
        'Impostazione importo limite
        If ImportoLImite <> "" Then
            cmpTxt = cmpTxt & "ImportoLImite,"
            ValTxt = ValTxt & "?,"
            Parametri.Add(ImportoLImite)
        End If
        'Impostazione Eccedenza Importo
        If EccedenzaImporto <> "" Then
            cmpTxt = cmpTxt & "EccedenzaImporto,"
            ValTxt = ValTxt & "?,"
            Parametri.Add(EccedenzaImporto)
        End If
        'Impostazione spesaPercentuale
        If SpesaPercentuale <> "" Then
            cmpTxt = cmpTxt & "SpesaPercentuale,"
            ValTxt = ValTxt & "?,"
            Parametri.Add(SpesaPercentuale)
        End If
        'Impostazione BaseDiCalcolo
        If BaseDiCalcolo <> "" Then
            cmpTxt = cmpTxt & "BaseDiCalcolo,"
            ValTxt = ValTxt & "?,"
            Parametri.Add(BaseDiCalcolo)
        End If

        ' Drops the trailing comma. At least one field must be non-empty; with none set, the
        ' strings have length zero and Mid receives a negative length and raises an error.
        cmpTxt = Mid(cmpTxt, 1, Len(cmpTxt) - 1)
        ValTxt = Mid(ValTxt, 1, Len(ValTxt) - 1)

        strsql = "Insert into ecom_spesepagcorrieri (" & cmpTxt & " ) values(" & ValTxt & ")"
        cmdTemp = New OleDb.OleDbCommand(strsql, ConOledb)
        ' OleDb binds ? placeholders by position, not by name. The parameters are therefore added
        ' in the same order in which their columns were appended.
        For Each Valore As String In Parametri
            cmdTemp.Parameters.AddWithValue("?", Valore)
        Next
        ' A failure is shown in a message box and then rethrown, so the caller can tell that the
        ' insert failed.
        Try
            cmdTemp.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & " Inserisci")
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Unlike Inserisci, this writes all seven columns unconditionally, so an empty field stores an
    ''' empty string rather than leaving the column unchanged. The row is selected by
    ''' CodicePagamento, which is not itself updated.
    ''' </summary>
    Public Sub Modifica(ByVal CodicePagamento As Long)
        Dim cmpTxt As String = ""
        Dim cmdTemp As OleDb.OleDbCommand
        Dim strsql As String
        Dim ValTxt As String = ""
        Dim Parametri As New List(Of String)

        'Creazione campi corriere
        ValTxt = ValTxt & "RcodCorriere=?,"
        ' Appending "" turns a Nothing field into an empty string before it is passed to
        ' AddWithValue.
        Parametri.Add(RcodCorriere & "")

        'Creazione campi pagamento
        ValTxt = ValTxt & "Rcodpagamento=?,"
        Parametri.Add(Rcodpagamento & "")

        'Creazione campi Importo
        ValTxt = ValTxt & "ImportoLImite=?,"
        Parametri.Add(ImportoLImite & "")

        'Creazione campi Spesa Fissa
        ValTxt = ValTxt & "SpesaFissa=?,"
        Parametri.Add(SpesaFissa & "")

        'Creazione campi Eccedenza Importo
        ValTxt = ValTxt & "EccedenzaImporto=?,"
        Parametri.Add(EccedenzaImporto & "")

        'Creazione campi Spesa Percentuale
        ValTxt = ValTxt & "SpesaPercentuale=?,"
        Parametri.Add(SpesaPercentuale & "")

        'Creazione campi Base Di Calcolo
        ValTxt = ValTxt & "BaseDiCalcolo=?,"
        Parametri.Add(BaseDiCalcolo & "")


        ' At this point the string always ends with a comma, so removing the last character leaves
        ' a valid SET list.
        ValTxt = Mid(ValTxt, 1, Len(ValTxt) - 1)

        strsql = "update ecom_spesepagcorrieri set " & ValTxt & " where CodicePagamento = " & CodicePagamento
        cmdTemp = New OleDb.OleDbCommand(strsql, ConOledb)
        For Each Valore As String In Parametri
            cmdTemp.Parameters.AddWithValue("?", Valore)
        Next
        ' There is no Try here, so any failure reaches the caller without a message box.
        cmdTemp.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Rebuilds the ListView columns and rows from scratch, one item per joined row. The payment
    ''' code is the item text, followed by carrier, payment description, limit and fixed charge as
    ''' sub-items.
    ''' </summary>
    Public Sub CaricaLista(ByVal lst As ListView)
        Dim cmdTemp As New OleDb.OleDbCommand
        Dim strsql As String
        Dim rs As OleDb.OleDbDataReader
        'Carica elenco spese pagamento corriere
        lst.Items.Clear()
        lst.Columns.Clear()
        lst.Columns.Add("Codice", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Corriere", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Pagamento", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Importo limite", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Spesa fissa", 100, HorizontalAlignment.Left)

        strsql = "SELECT Corrieri.DescCOrriere, pagament.descpag, ecom_spesepagcorrieri.* FROM (ecom_spesepagcorrieri INNER JOIN  Corrieri ON ecom_spesepagcorrieri.RcodCorriere = Corrieri.CodCorriere) INNER JOIN pagament ON  ecom_spesepagcorrieri.RcodPagamento = pagament.codpagam "
        cmdTemp.CommandType = CommandType.Text
        cmdTemp.CommandText = strsql
        cmdTemp.Connection = ConOledb
        rs = cmdTemp.ExecuteReader

        ' Counts the rows added so far. Because the list was cleared first, it equals the index of
        ' the item just added, which is how the sub-items attach to the right row.
        Dim Controllo As Integer
        Do While rs.Read
            lst.Items.Add(rs("CodicePagamento") & "")

            lst.Items.Item(Controllo).SubItems.Add(rs("DescCOrriere") & "")
            lst.Items.Item(Controllo).SubItems.Add(rs("descpag") & "")
            lst.Items.Item(Controllo).SubItems.Add(rs("ImportoLimite") & "")
            lst.Items.Item(Controllo).SubItems.Add(rs("SpesaFissa") & "")
            Controllo += 1
        Loop
        rs.Close()
    End Sub

    Public Sub Rimuovi(ByVal CodicePagamento As Long)
        Dim cmdTemp As OleDb.OleDbCommand
        Dim strsql As String

        strsql = "Delete From ecom_spesepagcorrieri where CodicePagamento=" & CodicePagamento
        cmdTemp = New OleDb.OleDbCommand(strsql, ConOledb)
        Try
            cmdTemp.ExecuteNonQuery()

        Catch ex As Exception
            ' The delete error is shown to the user and then rethrown, so the caller is told that
            ' the row was not removed.
            MsgBox("Errore " & Err.Description & " " & Err.Source & "InCancellazione Tabella:")
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Must be called once the object is no longer needed, since the constructor opened the
    ''' connection and no other method closes it.
    ''' </summary>
    Public Sub ChiudiConnessione()
        ConOledb.Close()
    End Sub

    ''' <summary>
    ''' Opens the connection immediately from strConn, so constructing the object fails if the
    ''' database cannot be reached.
    ''' </summary>
    Public Sub New()

        ConOledb = New OleDb.OleDbConnection
        ConOledb.ConnectionString = strConn
        ConOledb.Open()
    End Sub
End Class
