' Reads and edits news items in a MySQL database through a connection handed to the constructor,
' which the class neither opens nor closes. Titolo, Data and Testo carry one item: CercaNews fills
' them, and the insert and update methods write only the non-empty ones. The previous and next
' lookups step through codes one at a time, with RestituisciPrimo or RestituisciUltimo as the
' bound and RestituisciEsistenza as the probe, so a gap of n codes costs n queries.
Imports Magazzino.Modulo1
Imports MySql.Data.MySqlClient
Public Class CLS_news
    Dim ConMysql As MySqlConnection
    Public Titolo As String
    Public Data As String
    Public Testo As String
    Public DescrizioneLingua As String
    'Notizie
    Public Function RestituisciPrecedenteCodprocollo(ByVal codnews As Long) As Long
        Dim codprimo As Long
        codprimo = RestituisciPrimo()
        For Contaposizione As Long = codnews To codprimo Step -1
            If RestituisciEsistenza(Contaposizione - 1) = True Then
                RestituisciPrecedenteCodprocollo = Contaposizione - 1
                Exit For
            End If
        Next
    End Function
    ''' <summary>
    ''' Walks up from the next code to the highest. With codes 5, 7 and 10 and codnews 7, it probes
    ''' 8, 9 and 10 and returns 10. From the last code the loop does not run and the result is 0.
    ''' </summary>
    Public Function RestituisciSuccessivoCodprocollo(ByVal codnews As Long) As Long
        Dim codultimo As Long
        codultimo = RestituisciUltimo()
        For Contaposizione As Long = codnews + 1 To codultimo
            If RestituisciEsistenza(Contaposizione) = True Then
                RestituisciSuccessivoCodprocollo = Contaposizione
                Exit For
            End If
        Next
    End Function
    Public Function RestituisciEsistenza(ByVal codnews As Long) As Boolean
        Dim mycomand As New MySqlCommand
        Dim myread As MySqlDataReader
        ' Uses the shared strsql, which is not declared in this class.
        strsql = "SELECT CodTipoGiorno from  testatanews where codnews = " & codnews
        mycomand.CommandType = CommandType.Text
        mycomand.CommandText = strsql
        mycomand.Connection = ConMysql
        myread = mycomand.ExecuteReader
        ' HasRows is checked without Read, so a match is detected without reading its value.
        If myread.HasRows = True Then
            RestituisciEsistenza = True
        Else
            RestituisciEsistenza = False
        End If
        myread.Close()
    End Function
    Public Function RestituisciPrimo() As Long
        Dim Numero As Double
        Dim mycomand As New MySqlCommand
        Dim myread As MySqlDataReader

        strsql = "SELECT min(codnews) AS MinNumero FROM testatanews"
        mycomand.CommandType = CommandType.Text
        mycomand.CommandText = strsql
        mycomand.Connection = ConMysql

        myread = mycomand.ExecuteReader


        If myread.HasRows = True Then
            myread.Read()
            ' MIN over an empty table still gives one row holding Null, and that Null becomes 0.
            Numero = IIf(IsDBNull(myread("MinNumero")), 0, (myread("MinNumero")))
        End If
        myread.Close()
        RestituisciPrimo = Numero
    End Function
    Public Function RestituisciUltimo() As Long
        Dim Numero As Double
        Dim mycomand As New MySqlCommand
        Dim myread As MySqlDataReader

        strsql = "SELECT max(codnews) AS MaxNumero FROM testatanews"
        mycomand.CommandType = CommandType.Text
        mycomand.CommandText = strsql
        mycomand.Connection = ConMysql

        myread = mycomand.ExecuteReader


        If myread.HasRows = True Then
            myread.Read()
            ' MAX works the same way: an empty table yields 0, and the successor walk then has
            ' nothing to probe.
            Numero = IIf(IsDBNull(myread("MaxNumero")), 0, (myread("MaxNumero")))
        End If
        myread.Close()
        RestituisciUltimo = Numero
    End Function
    Public Sub CaricaListaNews(ByVal lst As ListView, ByVal frm As Form)
        frm.Text = My.Resources._CLS_news.Listanews

        Dim mycomand As New MySqlCommand
        Dim myread As MySqlDataReader
        Dim strsql As String


        lst.Items.Clear()
        lst.Columns.Clear()

        ' The width-0 column keeps CodNews as the hidden item Text.
        lst.Columns.Add(My.Resources._CLS_news.CodNews, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_news.Titolo, 100, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_news.Data, 100, HorizontalAlignment.Left)


        ' Rows come ordered by Data. Contatore indexes the item just added, since the list was
        ' cleared first.
        strsql = "SELECT codnews,titolo,data,testo  FROM testatanews order by testatanews.Data "
        mycomand.CommandType = CommandType.Text
        mycomand.CommandText = strsql
        mycomand.Connection = ConMysql
        myread = mycomand.ExecuteReader
        Dim Contatore As Int32
        Do While myread.Read()
            lst.Items.Add(myread("CodNews") & "")
            lst.Items(Contatore).SubItems.Add(myread("Titolo") & "")
            lst.Items(Contatore).SubItems.Add(myread("Data") & "")
            Contatore = Contatore + 1


        Loop
        myread.Close()
    End Sub
    Public Sub Inseriscitestatanews()
        Dim campi As String
        Dim strsql As String
        Dim Valori As String
        ' Only non-empty fields become columns, each followed by a comma. With Data empty and
        ' Titolo and Testo set, campi ends as Titolo,testo and Valori as @Titolo,@Testo once the
        ' last comma is cut.
        If Data <> "" Then
            campi = campi & "Data,"
            Valori = Valori & "@Data,"
        End If

        If Titolo <> "" Then
            campi = campi & "Titolo,"
            Valori = Valori & "@Titolo,"
        End If

        If Testo <> "" Then
            campi = campi & "testo,"
            Valori = Valori & "@Testo,"
        End If

        ' At least one field must be set: with all of them empty, Len is 0 and Mid gets length -1,
        ' which throws.
        campi = Mid(campi, 1, Len(campi) - 1)
        Valori = Mid(Valori, 1, Len(Valori) - 1)

        strsql = "Insert into news (" & campi & ") values(" & Valori & ")"
        Dim mycommand As New MySqlCommand(strsql, ConMysql)
        ' Parameters are added under the same conditions as the names above, and MySqlClient
        ' matches them by name, so their order does not matter.
        If Data <> "" Then mycommand.Parameters.AddWithValue("@Data", Data)
        If Titolo <> "" Then mycommand.Parameters.AddWithValue("@Titolo", Titolo)
        If Testo <> "" Then mycommand.Parameters.AddWithValue("@Testo", Testo)
        Try
            mycommand.ExecuteNonQuery()
        Catch ex As Exception
            ' The error is shown and then passed on to the caller.
            MsgBox("Errore " & Err.Description & " " & Err.Source & " inserisciTr uzioneArticolo")
            Throw
        End Try

    End Sub
    Public Sub Modifica(ByVal codnews As Long)
        Dim strsql As String
        Dim mycommand As MySqlCommand
        Dim campi As String
        If Titolo <> "" Then
            campi = campi & "titolo=@Titolo,"

        End If
        If Testo <> "" Then
            campi = campi & "testo=@Testo,"
        End If
        If Data <> "" Then
            campi = campi & "Data=@Data,"
        End If

        ' As in the insert, the last comma is cut, so at least one of the three fields must be
        ' non-empty; empty fields keep their stored values.
        campi = Mid(campi, 1, Len(campi) - 1)
        strsql = "update testatanews set " & campi & " where codnews = " & codnews
        mycommand = New MySqlCommand(strsql, ConMysql)
        If Titolo <> "" Then mycommand.Parameters.AddWithValue("@Titolo", Titolo)
        If Testo <> "" Then mycommand.Parameters.AddWithValue("@Testo", Testo)
        If Data <> "" Then mycommand.Parameters.AddWithValue("@Data", Data)

        mycommand.ExecuteNonQuery()
    End Sub
    Private Function RestituisciMaxCodnews() As Long
        Dim strsql As String

        Dim myread As MySqlDataReader

        Dim mycomand As MySqlCommand
        Dim Maxcodnews As Long

        strsql = "select max(codnews) as Numero from testatanews"
        mycomand = New MySqlCommand()
        With mycomand
            .CommandType = CommandType.Text
            .CommandText = strsql
            .Connection = ConMysql
        End With
        myread = mycomand.ExecuteReader
        myread.Read()
        Maxcodnews = myread("numero")
        myread.Close()
        RestituisciMaxCodnews = Maxcodnews
    End Function
    Public Sub CancellaNews(ByVal codNews As Long)
        Dim strsql As String
        Dim mycomand As MySqlCommand

        strsql = "delete from anews  where codnews = " & codNews
        mycomand = New MySqlCommand(strsql, ConMysql)
        ' Unlike the insert, a failure here is only shown and not passed on, so the caller carries
        ' on as if the delete ran.
        Try
            mycomand.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & "InCancellazione :")
        End Try
    End Sub
    Public Sub CercaNews(ByVal CodNews As Long, Optional ByVal Lingua As Long = 0)

        Dim myread As MySqlDataReader
        Dim mycomand As New MySqlCommand
        Dim strsql As String

        strsql = "SELECT * FROM News  WHERE news.CodNews = " & CodNews
        ' Lingua 0 means no language filter.
        If Lingua <> 0 Then strsql = strsql & " and lingua = " & Lingua
        mycomand.CommandType = CommandType.Text
        mycomand.CommandText = strsql
        mycomand.Connection = ConMysql
        myread = mycomand.ExecuteReader
        ' If no row matches, the fields keep their previous values.
        If myread.HasRows = True Then
            myread.Read()
            Data = myread("data") & ""
            Testo = myread("testo") & ""
            Titolo = myread("titolo") & ""
        End If
        myread.Close()
    End Sub
    ''' <summary>
    ''' The given connection is kept as it is, and it must already be open before any query runs.
    ''' </summary>
    Public Sub New(ByVal Conn As MySqlConnection)

        ConMysql = New MySqlConnection
        ConMysql = Conn

    End Sub
End Class
