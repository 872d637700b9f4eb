' Manages the link between categories and groupings in the MySQL table RigheRaggruppamento, and
' fills ListViews with groupings. The constructor opens one shared connection, and
' ChiudiConnessione closes it. Every list, insert and delete method runs on that connection, so
' they must be called between those two. EsisteRagrupIntrad_raggr opens and closes its own
' connection instead. Wizard clears the link table and rebuilds it from the articles, a row at a
' time. Most write errors are shown in a message box and not raised, so callers get no failure
' signal.
Imports System.Windows.Forms
Public Class RigheRaggruppamento
    Dim ConMysql As New MySql.Data.MySqlClient.MySqlConnection
    Public Function EsisteRagrupIntrad_raggr(ByVal CodRagrup As String, ByVal lingua As Double) As Boolean
        Dim sqlC As String
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim conn As New MySql.Data.MySqlClient.MySqlConnection
        Dim rs As MySql.Data.MySqlClient.MySqlDataReader
        Dim clsConnMysql As New CLS_Connessioni
        Dim strConn As String

        ' The check uses a private connection, so it works before the constructor's connection is
        ' opened or after it is closed.
        strConn = clsConnMysql.ConnMysql()
        clsConnMysql = Nothing
        conn.ConnectionString = strConn
        'Apro la connessione
        Try
            conn.Open()
            sqlC = "SELECT CodRagrup from trad_raggr where CodRagrup =@CodRagrup and lingua=@lingua"
            cmd.CommandType = CommandType.Text
            cmd.CommandText = sqlC
            cmd.Parameters.AddWithValue("@CodRagrup", CodRagrup)
            cmd.Parameters.AddWithValue("@lingua", lingua)
            cmd.Connection = conn
            rs = cmd.ExecuteReader()


        Catch ex As Exception
            MsgBox(ex.ToString & " " & ex.Message)
        End Try
        ' If the open or the query failed, rs stays Nothing and the answer is False, the same as
        ' no matching row.
        If rs IsNot Nothing AndAlso rs.HasRows Then
            EsisteRagrupIntrad_raggr = True
        Else
            EsisteRagrupIntrad_raggr = False
        End If
        If rs IsNot Nothing Then rs.Close()
        conn.Close()
    End Function
    Public Sub CaricaListRaggruppamenti(ByVal lst As ListView)
        Dim rs As MySql.Data.MySqlClient.MySqlDataReader
        Dim It As ListViewItem
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim i As Integer
        Dim sql As String

        lst.Items.Clear()
        lst.Columns.Clear()

        lst.Columns.Add("Codragrup", 100, HorizontalAlignment.Left)
        lst.Columns.Add("DescRaggr", 120, HorizontalAlignment.Left)

        sql = "SELECT * from tabraggr order by DescRaggr"
        cmd.CommandType = CommandType.Text
        cmd.CommandText = sql
        cmd.Connection = ConMysql
        rs = cmd.ExecuteReader()
        Do While rs.Read()

            lst.Items.Add(rs("Codragrup") & "")
            lst.Items(i).SubItems.Add(rs("DescRaggr") & "")
            i = i + 1
        Loop
        rs.Close()
    End Sub
    Public Sub CaricaListRaggruppamentiMancantiACategoria(ByVal lst As ListView, ByVal CodCat As String)
        Dim rs As MySql.Data.MySqlClient.MySqlDataReader
        Dim It As ListViewItem
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim i As Integer
        Dim sql As String

        lst.Items.Clear()
        lst.Columns.Clear()

        lst.Columns.Add("Codragrup", 100, HorizontalAlignment.Left)
        lst.Columns.Add("DescRaggr", 120, HorizontalAlignment.Left)
        lst.Columns.Add("Categoria", 120, HorizontalAlignment.Left)

        ' The right joins keep every grouping, even one with no category. DISTINCT runs over all
        ' four columns, so a grouping linked to two categories shows twice. For example, grouping
        ' A linked to categories 01 and 02 gives two rows.
        sql = "SELECT DISTINCT tabraggr.codragrup, tabraggr.descraggr, RigheRaggruppamento.CodCat, tabcateg.desccateg " & _
        " FROM tabcateg RIGHT JOIN (RigheRaggruppamento RIGHT JOIN tabraggr ON RigheRaggruppamento.CodRagrup = " & _
        " tabraggr.codragrup) ON tabcateg.codcat = RigheRaggruppamento.CodCat order by tabraggr.descraggr"
        cmd.CommandType = CommandType.Text
        cmd.CommandText = sql
        cmd.Connection = ConMysql
        rs = cmd.ExecuteReader()
        Do While rs.Read()

            lst.Items.Add(rs("Codragrup") & "")
            lst.Items(i).SubItems.Add(rs("DescRaggr") & "")
            lst.Items(i).SubItems.Add(rs("desccateg") & "")
            ' The comparison is on codcat, which is not shown in the list. With CodCat " 01 "
            ' trimmed to "01", only the rows of that category turn red.
            If (rs("codcat") & "") = Trim(CodCat) Then
                lst.Items(i).BackColor = Color.Red
            End If
            i = i + 1
        Loop
        rs.Close()
    End Sub
    Public Sub CaricaListaRaggruppamentiDiCateg(ByVal lst As ListView, ByVal CodCat As String)
        Dim rs As MySql.Data.MySqlClient.MySqlDataReader
        Dim strSQL As String
        Dim It As ListViewItem
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim i As Integer
        lst.Items.Clear()
        lst.Columns.Clear()


        lst.Columns.Add("Codragrup", 100, HorizontalAlignment.Left)
        lst.Columns.Add("DescRaggr", 120, HorizontalAlignment.Left)

        ' The inner join lists only the groupings that have a link row for this category.
        strSQL = "SELECT righeraggruppamento.CodCat, tabraggr.descraggr, tabraggr.codragrup FROM tabraggr INNER " & _
        " JOIN righeraggruppamento ON tabraggr.codragrup = righeraggruppamento.CodRagrup WHERE " & _
        " righeraggruppamento.CodCat=@CodCat order by tabraggr.descraggr"

        cmd.CommandType = CommandType.Text
        cmd.CommandText = strSQL
        cmd.Parameters.AddWithValue("@CodCat", CodCat)
        cmd.Connection = ConMysql
        rs = cmd.ExecuteReader()
        Do While rs.Read()
            lst.Items.Add(rs("Codragrup") & "")
            lst.Items(i).SubItems.Add(rs("DescRaggr") & "")
            i = i + 1
        Loop
        rs.Close()
    End Sub
    Public Sub CancellaRigheRaggruppamento()
        ' There is no WHERE clause, so every link for every category is removed.
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand("delete from righeRaggruppamento", ConMysql)
        Try
            cmd.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & "InCancellazione Tabella:")
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the link table from scratch, with one row per distinct (catart, codragrup) pair of
    ''' web articles whose codragrup is not blank. The articles are read on a second connection to
    ''' the site, as the inserts run on the shared one while the reader is open.
    ''' </summary>
    Public Sub Wizard()
        Dim rs As MySql.Data.MySqlClient.MySqlDataReader
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim sqlS As String
        ' Wizard empties the table first, so the rows read below make up the whole new content.
        CancellaRigheRaggruppamento()
        sqlS = "SELECT distinct articoli.catart, articoli.codragrup FROM articoli where web and trim(codragrup ) <>''"

        cmd.CommandType = CommandType.Text
        cmd.CommandText = sqlS
        cmd.Connection = New MySql.Data.MySqlClient.MySqlConnection(New CLS_Connessioni().ConnMysql)
        cmd.Connection.Open()
        rs = cmd.ExecuteReader()
        Do While rs.Read
            ' Each pair gets its own command. A failed insert shows a message and the loop goes on
            ' to the next pair.
            sqlS = "insert into RigheRaggruppamento(codCat,CodRagrup) values (@codCat,@CodRagrup)"
            Dim cmd2 As New MySql.Data.MySqlClient.MySqlCommand(sqlS, ConMysql)
            cmd2.Parameters.AddWithValue("@codCat", rs("catart") & "")
            cmd2.Parameters.AddWithValue("@CodRagrup", rs("codragrup") & "")
            Try
                cmd2.ExecuteNonQuery()

            Catch ex As Exception
                MsgBox("Errore " & Err.Description & " " & Err.Source & "InCancellazione Tabella:")
            End Try
        Loop
        rs.Close()
        ' Only the second connection is closed here. The shared one stays open for later calls.
        cmd.Connection.Close()
    End Sub
    Public Sub CaricaListaRigaRaggruppamenti(ByVal lst As ListView, ByVal Codcat As String)
        Dim rs As MySql.Data.MySqlClient.MySqlDataReader
        Dim strSQL As String
        Dim It As ListViewItem
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim i As Integer
        lst.Items.Clear()
        lst.Columns.Clear()


        lst.Columns.Add("Codragrup", 100, HorizontalAlignment.Left)
        lst.Columns.Add("DescRaggr", 120, HorizontalAlignment.Left)

        ' Both inner joins drop link rows whose category is missing from tabcateg or whose
        ' grouping is missing from tabraggr.
        strSQL = "SELECT tabcateg.desccateg, tabraggr.descraggr, tabraggr.codragrup, RigheRaggruppamento.ID FROM " & _
        "tabcateg INNER JOIN  (RigheRaggruppamento INNER JOIN tabraggr ON RigheRaggruppamento.CodRagrup = tabraggr.codragrup)  " & _
        "ON tabcateg.codcat = RigheRaggruppamento.CodCat where RigheRaggruppamento.codcat=@codcat"

        cmd.CommandType = CommandType.Text
        cmd.CommandText = strSQL
        cmd.Parameters.AddWithValue("@codcat", Codcat)
        cmd.Connection = ConMysql
        rs = cmd.ExecuteReader()
        Do While rs.Read()
            lst.Items.Add(rs("codragrup") & "")
            lst.Items(i).SubItems.Add(rs("DescRaggr") & "")
            i = i + 1
        Loop
        rs.Close()
    End Sub
    Public Sub RimuoviRigaRaggruppamento(ByVal codRagrup As String, codcat As String)
        Dim sqlD As String
        ' Every row with this pair is deleted, including duplicates, and removing a pair that does
        ' not exist is not an error.
        sqlD = "Delete From RigheRaggruppamento where Codcat=@codcat and CodRagrup =@codRagrup"
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand(sqlD, ConMysql)
        cmd.Parameters.AddWithValue("@codcat", codcat)
        cmd.Parameters.AddWithValue("@codRagrup", codRagrup)
        Try
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & "InCancellazione Tabella:")
        End Try
    End Sub
    Public Sub InserisciRIgaRaggruppamento(ByVal CodCat As String, ByVal CodRagrup As String)
        Dim strSQL As String
        Dim Flds As String
        Dim values As String
        ' The column list and the parameter list are built only from non-empty arguments, so a
        ' blank code is left to the column's default. For example, CodCat "C1" and CodRagrup ""
        ' give "Insert into righeraggruppamento (CodCat ) values(@CodCat)".
        If CodCat <> "" Then
            Flds = Flds & "CodCat,"
            values = values & "@CodCat,"
        End If
        If CodRagrup <> "" Then
            Flds = Flds & "CodRagrup,"
            values = values & "@CodRagrup,"

        End If

        ' This cuts the trailing comma. At least one argument must be non-empty, since with both
        ' blank the length is -1 and Mid$ throws outside the Try.
        Flds = Mid$(Flds, 1, Len(Flds) - 1)
        values = Mid$(values, 1, Len(values) - 1)
        strSQL = "Insert into righeraggruppamento (" & Flds & " ) values(" & values & ")"

        Dim cmdi As New MySql.Data.MySqlClient.MySqlCommand(strSQL, ConMysql)
        If CodCat <> "" Then
            cmdi.Parameters.AddWithValue("@CodCat", CodCat)
        End If
        If CodRagrup <> "" Then
            cmdi.Parameters.AddWithValue("@CodRagrup", CodRagrup)
        End If
        Try


            cmdi.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & " inserisciTraduzioneArticolo")

        End Try

    End Sub
    Public Sub ChiudiConnessione()
        ConMysql.Close()
    End Sub
    ''' <summary>
    ''' The connection opens here, so a failure to connect is raised by New itself.
    ''' </summary>
    Public Sub New()
        Dim clsConnMysql As New CLS_Connessioni
        Dim strConn As String

        strConn = clsConnMysql.ConnMysql()
        clsConnMysql = Nothing
        ConMysql.ConnectionString = strConn
        'Apro la connessione
        ConMysql.Open()
    End Sub
End Class
