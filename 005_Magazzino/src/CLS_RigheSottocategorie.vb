Imports System.Data.OleDb

''' <summary>
''' Each instance opens its own connection in New and keeps it open until ChiudiConnessione is
''' called. Every method here runs its commands on that one connection, so callers should close it
''' when they are done.
''' </summary>
Public Class CLS_RigheSottoCategorie
    ''' <summary>
    ''' Set up and opened in the constructor from the global strConn, then shared by every query and
    ''' command of the instance.
    ''' </summary>
    Private Conn As OleDbConnection


    ''' <summary>
    ''' Returns True when trad_raggr holds at least one row for the given subcategory code and
    ''' language. The code goes in as a positional parameter, while the language number is written
    ''' into the SQL text. If building or running the query throws, the error is shown in a message
    ''' box and the function returns False.
    ''' </summary>
    Public Function EsisteRagrupIntrad_raggr(ByVal Codice_Sottocategoria As String, _
                                        ByVal lingua As Double) As Boolean


        Dim cmd As New OleDbCommand     'istanza al command
        Dim myReader As OleDbDataReader
        Dim strsql As String            'query di selezione
        Try


            strsql = "SELECT Codice_Sottocategoria from trad_raggr where Codice_Sottocategoria = ?" & _
            " and lingua=" & lingua & ""

            cmd.CommandType = CommandType.Text
            cmd.CommandText = strsql
            ' Appending "" turns a Nothing code into an empty string, so the parameter always gets
            ' a string value.
            cmd.Parameters.AddWithValue("@Codice_Sottocategoria", Codice_Sottocategoria & "")
            cmd.Connection = Conn

            myReader = cmd.ExecuteReader

        Catch ex As Exception
            MsgBox(ex.ToString & " " & ex.Message)
            Return False
        End Try
        ' HasRows only tests whether a row exists; no row is read before the reader is closed
        ' below.
        If myReader.HasRows = True Then
            EsisteRagrupIntrad_raggr = True
        Else
            EsisteRagrupIntrad_raggr = False
        End If
        myReader.Close()
    End Function


    ''' <summary>
    ''' Fills the ListView with every subcategory, sorted by description, in two columns: code as
    ''' the item text and description as a subitem.
    ''' </summary>
    Sub CaricaListRaggruppamenti(ByVal lst As ListView)
        Dim cmd As New OleDbCommand     'istanza al command


        Dim strsql As String            'query di selezione
        Dim i As Integer

        ' Clearing both items and columns first lets the method be called again on the same
        ' ListView without duplicating columns or rows.
        lst.Items.Clear()
        lst.Columns.Clear()

        ' Add the items to the ListView.
        lst.Columns.Add("Codice_Sottocategoria", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Descrizione_Sottocategoria", 120, HorizontalAlignment.Left)
        Dim myReader As OleDbDataReader
        strsql = "SELECT * from SottoCategoria_Merc order by Descrizione_Sottocategoria"
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        'initialing command object

        cmd.Connection = Conn
        myReader = cmd.ExecuteReader

        ' Because the list was emptied first, i always equals the index of the item just added, so
        ' the subitem lands on the right row; the third row read, for example, has i = 2.
        Do While myReader.Read

            ' Concatenating with "" turns a DBNull field into an empty string instead of failing.
            lst.Items.Add(myReader.Item("Codice_Sottocategoria") & "")

            lst.Items(i).SubItems.Add(myReader.Item("Descrizione_Sottocategoria") & "")
            i = i + 1

        Loop

        myReader.Close()

    End Sub

    ''' <summary>
    ''' Lists every subcategory together with the category it is linked to through RigheCategoria.
    ''' The right joins keep subcategories with no link, whose category column stays empty. A
    ''' subcategory linked to several categories appears once per category. Rows whose category
    ''' equals CodCat are painted red.
    ''' </summary>
    Sub CaricaListRaggruppamentiMancantiACategoria(ByVal lst As ListView, ByVal CodCat As String)
        Dim i As Integer
        Dim cmd As New OleDbCommand     'istanza al command
        Dim strsql As String            'query di selezione

        lst.Items.Clear()
        lst.Columns.Clear()

        ' Add the items to the ListView.
        lst.Columns.Add("Codice_Sottocategoria", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Descrizione_Sottocategoria", 170, HorizontalAlignment.Left)
        lst.Columns.Add("Categoria", 120, HorizontalAlignment.Left)
        Dim myReader As OleDbDataReader


        strsql = "SELECT DISTINCT SottoCategoria_Merc.Codice_Sottocategoria, SottoCategoria_Merc.Descrizione_Sottocategoria, RigheCategoria.rcodCategoria, Categoria_Merceologica.Descrizione_Categoria " & _
 " FROM Categoria_Merceologica RIGHT JOIN (RigheCategoria RIGHT JOIN SottoCategoria_Merc ON  RigheCategoria.RcodSottoCategoria =  SottoCategoria_Merc.Codice_Sottocategoria) ON Categoria_Merceologica.Codice_Categoria = RigheCategoria.rcodCategoria order by SottoCategoria_Merc.Descrizione_Sottocategoria"

        strsql = "SELECT DISTINCT SottoCategoria_Merc.Codice_Sottocategoria, SottoCategoria_Merc.Descrizione_Sottocategoria, " & _
" RigheCategoria.rcodCategoria, Categoria_Merceologica.Descrizione_Categoria " & _
" FROM Categoria_Merceologica RIGHT JOIN " & _
" (RigheCategoria RIGHT JOIN SottoCategoria_Merc ON " & _
" RigheCategoria.RcodSottoCategoria = " & _
" SottoCategoria_Merc.Codice_Sottocategoria) ON Categoria_Merceologica.Codice_Categoria = RigheCategoria.rcodCategoria order by SottoCategoria_Merc.Descrizione_Sottocategoria "

        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        'initialing command object

        cmd.Connection = Conn
        myReader = cmd.ExecuteReader

        Do While myReader.Read

            lst.Items.Add(myReader.Item("Codice_Sottocategoria") & "")
            lst.Items(i).SubItems.Add(myReader.Item("Descrizione_Sottocategoria") & "")

            lst.Items(i).SubItems.Add(myReader.Item("Descrizione_Categoria") & "")
            ' Only CodCat is trimmed: " 12 " becomes "12" and matches a stored "12". A row with no
            ' link yields "", so it matches only a blank CodCat.
            If myReader.Item("rcodCategoria") & "" = Trim(CodCat) Then
                lst.Items(i).BackColor = Color.Red
            End If
            i = i + 1

        Loop

        myReader.Close()
    End Sub


    ''' <summary>
    ''' Lists only the subcategories linked to the given category; the inner join drops links whose
    ''' subcategory code has no match in SottoCategoria_Merc. Results are sorted by description.
    ''' </summary>
    Sub CaricaListaRaggruppamentiDiCateg(ByVal lst As ListView, ByVal CodCat As String)

        Dim cmd As New OleDbCommand     'istanza al command
        Dim myReader As OleDbDataReader
        Dim strsql As String            'query di selezione
        Dim i As Integer

        lst.Items.Clear()
        lst.Columns.Clear()

        lst.Columns.Add("Codice_Sottocategoria", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Descrizione_Sottocategoria", 120, HorizontalAlignment.Left)

        strsql = "SELECT RigheCategoria.rcodCategoria, SottoCategoria_Merc.Descrizione_Sottocategoria, SottoCategoria_Merc.Codice_Sottocategoria FROM SottoCategoria_Merc INNER  JOIN RigheCategoria ON SottoCategoria_Merc.Codice_Sottocategoria =  RigheCategoria.RcodSottoCategoria WHERE  RigheCategoria.rcodCategoria=? order by SottoCategoria_Merc.Descrizione_Sottocategoria"

        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        ' OleDb binds "?" placeholders by position, not by name, so the parameter name here is
        ' only a label.
        cmd.Parameters.AddWithValue("@CodCat", CodCat & "")
        'initialing command object

        cmd.Connection = Conn
        myReader = cmd.ExecuteReader

        Do While myReader.Read

            lst.Items.Add(myReader.Item("Codice_Sottocategoria") & "")
            lst.Items(i).SubItems.Add(myReader.Item("Descrizione_Sottocategoria") & "")
            i = i + 1

        Loop

        myReader.Close()

    End Sub

    ''' <summary>
    ''' Empties the whole RigheCategoria table. On failure it shows a message and returns False so
    ''' callers can stop.
    ''' </summary>
    Public Function CancellaRigheCategoria() As Boolean

        Dim CmdDelete As New OleDbCommand("delete from RigheCategoria", Conn)
        Try
            CmdDelete.ExecuteNonQuery()
        Catch objexception As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & "InCancellazione Tabella:")
            Return False
        End Try
        Return True

    End Function

    ''' <summary>
    ''' Rebuilds RigheCategoria from the articles. It first wipes the table and gives up if that
    ''' fails. It then inserts one link for each distinct category/subcategory pair found in
    ''' articoli where both codes are present. An insert that fails shows a message, and the loop
    ''' goes on with the next pair.
    ''' </summary>
    Sub Wizard()

        If Not CancellaRigheCategoria() Then Exit Sub

        Dim cmd As New OleDbCommand     'istanza al command
        Dim myReader As OleDbDataReader

        strsql = "SELECT DISTINCT articoli.RcodCatMerceologica, articoli.RcodSottoCatMerceologica" & _
" FROM articoli where  articoli.RcodCatMerceologica Is Not Null AND articoli.RcodSottoCatMerceologica Is Not Null "

        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        'initialing command object

        cmd.Connection = Conn
        myReader = cmd.ExecuteReader
        Do While myReader.Read

            strsql = "insert into RigheCategoria(RcodSottoCategoria,RcodCategoria)" & _
              " values (?,?)"

            Dim CmdInsert As New OleDbCommand(strsql, Conn)
            ' Parameters are added in the same order as the column list: subcategory first, then
            ' category.
            CmdInsert.Parameters.AddWithValue("@RcodSottoCategoria", myReader.Item("RcodSottoCatMerceologica") & "")
            CmdInsert.Parameters.AddWithValue("@RcodCategoria", myReader.Item("RcodCatMerceologica") & "")
            Try
                CmdInsert.ExecuteNonQuery()
            Catch objexception As Exception
                MsgBox("Errore " & Err.Description & " " & Err.Source & "InCancellazione Tabella:")
            End Try
        Loop

        myReader.Close()


    End Sub

    ''' <summary>
    ''' Fills the ListView with the subcategories linked to Codcat. The code column has zero width
    ''' and stays hidden. No ORDER BY is applied, so rows come back in whatever order the database
    ''' returns.
    ''' </summary>
    Sub CaricaListaRigaRaggruppamenti(ByVal lst As ListView, ByVal Codcat As String)

        Dim cmd As New OleDbCommand     'istanza al command
        Dim myReader As OleDbDataReader

        Dim strsql As String            'query di selezione
        Dim i As Integer

        lst.Items.Clear()
        lst.Columns.Clear()

        lst.Columns.Add("Codice_Sottocategoria", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Descrizione_Sottocategoria", 160, HorizontalAlignment.Left)



        strsql = "SELECT Categoria_Merceologica.Descrizione_Categoria, SottoCategoria_Merc.Descrizione_Sottocategoria, " & _
"SottoCategoria_Merc.Codice_Sottocategoria, RigheCategoria.ID FROM Categoria_Merceologica INNER JOIN " & _
" (RigheCategoria INNER JOIN SottoCategoria_Merc ON  RigheCategoria.RcodSottoCategoria = SottoCategoria_Merc.Codice_Sottocategoria)  " & _
"ON Categoria_Merceologica.Codice_Categoria = RigheCategoria.rcodCategoria where RigheCategoria.rcodCategoria=?"

        ' The inner join skips links whose subcategory code is missing from SottoCategoria_Merc.
        strsql = "SELECT SottoCategoria_Merc.Descrizione_Sottocategoria, " & _
                    "SottoCategoria_Merc.Codice_Sottocategoria " & _
                    " FROM RigheCategoria " & _
            "INNER JOIN SottoCategoria_Merc ON RigheCategoria.RcodSottoCategoria = " & _
             " SottoCategoria_Merc.Codice_Sottocategoria " & _
             "WHERE (((RigheCategoria.RcodCategoria)=?))"


        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        cmd.Parameters.AddWithValue("@RcodCategoria", Codcat & "")
        'initialing command object

        cmd.Connection = Conn
        myReader = cmd.ExecuteReader

        Do While myReader.Read

            lst.Items.Add(myReader.Item("Codice_Sottocategoria") & "")

            lst.Items(i).SubItems.Add(myReader.Item("Descrizione_Sottocategoria") & "")
            i = i + 1

        Loop
        myReader.Close()
    End Sub
    ''' <summary>
    ''' Deletes the link between one category and one subcategory. Errors are only shown in a
    ''' message box.
    ''' </summary>
    Sub RimuoviRigaRaggruppamento(ByVal RcodSottoCategoria As String, ByVal RcodCategoria As String)

        'Inizializzazione della stringa di cancellazione

        Dim strSQL As String
        strSQL = "Delete From RigheCategoria " & _
        "where " & _
         "RcodCategoria=? and " & _
        "RcodSottoCategoria =?" & _
        ""

        'Uso una variabile di tipo Oledb_command sulla
        'connessione della classe
        Dim cancella As New OleDbCommand(strSQL, Conn)
        ' The category is added before the subcategory because positional binding follows the
        ' order of the "?" marks in the WHERE clause, not the order of this method's arguments.
        cancella.Parameters.AddWithValue("@RcodCategoria", RcodCategoria & "")
        cancella.Parameters.AddWithValue("@RcodSottoCategoria", RcodSottoCategoria & "")
        Try
            'questo comando serve
            'ad eseguire una query SQL inerente ad una azione e non
            'ad una selezione di record
            cancella.ExecuteNonQuery()
        Catch objexception As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & "InCancellazione Tabella:")
        End Try

    End Sub

    ''' <summary>
    ''' Builds an INSERT that names only the codes that are not empty. The column list, the "?"
    ''' placeholders and the parameter list grow together, so they stay aligned.
    ''' </summary>
    Sub InserisciRIgaRaggruppamento(ByVal RcodCategoria As String, ByVal RcodSottoCategoria As String)

        Dim campo, valore As String
        Dim parametri As New List(Of OleDbParameter)

        If RcodCategoria <> "" Then
            campo = campo & "RcodCategoria,"
            valore = valore & "?,"
            parametri.Add(New OleDbParameter("@RcodCategoria", RcodCategoria))
        End If

        If RcodSottoCategoria <> "" Then
            campo = campo & "RcodSottoCategoria,"
            valore = valore & "?,"
            parametri.Add(New OleDbParameter("@RcodSottoCategoria", RcodSottoCategoria))
        End If

        ' Mid drops the trailing comma left by the loop above. With both codes given,
        ' "RcodCategoria,RcodSottoCategoria," becomes "RcodCategoria,RcodSottoCategoria", and
        ' "?,?," becomes "?,?".
        campo = Mid(campo, 1, Len(campo) - 1)
        valore = Mid(valore, 1, Len(valore) - 1)

        Dim strSQLInsert As String
        strSQLInsert = "Insert into RigheCategoria (" & _
                         campo & " ) values(" & _
                         valore & ")"

        Dim CmdInsert As New OleDbCommand(strSQLInsert, Conn)
        For Each parametro As OleDbParameter In parametri
            CmdInsert.Parameters.Add(parametro)
        Next

        Try
            CmdInsert.ExecuteNonQuery()


        Catch objexception As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & " inserisciTraduzioneArticolo")
        End Try

    End Sub

    ''' <summary>
    ''' After this call the shared connection is closed, and the other methods of the instance
    ''' cannot run their commands.
    ''' </summary>
    Sub ChiudiConnessione()
        Conn.Close()
    End Sub

    ''' <summary>
    ''' The connection opens immediately, so creating an instance needs a reachable database through
    ''' the global strConn.
    ''' </summary>
    Sub New()
        Conn = New OleDbConnection
        Conn.ConnectionString = strConn
        Conn.Open()


    End Sub
End Class
