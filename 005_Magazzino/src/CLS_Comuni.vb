' Three classes give data access to a category table and to town and province tables. Each one
' opens its own OleDb connection from strConn in its constructor and keeps it open until
' ChiudiConnessione is called. The listing methods set up ListView columns from resource strings
' and fill one row per data-reader record. The write methods read the public fields, which callers
' must set before calling them, and build the SQL text from those fields. Apostrophes in text
' values are doubled, while the image path and town-name keys go in as positional "?" parameters.
Imports System.Data.OleDb


''' <summary>
''' Callers set Descrizione_Categoria, NoteCategoria and ImgCategoria, then call
''' InserisciCategoriaMerceologica or Modifica on the same instance.
''' </summary>
Public Class CLS_Categoriamerceologica
    Private myconnection As OleDbConnection
    Public Descrizione_Categoria As String
    Public NoteCategoria As String
    Public ImgCategoria As String

    Sub CaricaListaCategoriaMerceologica(ByVal lst As System.Windows.Forms.ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "")
        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = My.Resources._CLS_Categoriamerceologica.ListaCategoriaMerceologica
        ' The key column has width 0, so it is hidden, but the row's Text still carries
        ' Codice_Categoria for callers that need the key.
        lst.Columns.Add(My.Resources._CLS_Categoriamerceologica.Codice, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Categoriamerceologica.Descrizione, 100, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Categoriamerceologica.NoteCategoria, 100, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Categoriamerceologica.Immagine, 100, HorizontalAlignment.Left)

        Dim sql As String
        Dim objcommand As OleDbCommand
        Dim objdatareader As OleDbDataReader

        Dim lsvitm As ListViewItem

        Dim lsvsub As ListViewItem.ListViewSubItem

        sql = " select * from Categoria_Merceologica order by Descrizione_Categoria"

        objcommand = New OleDbCommand()
        objcommand.CommandType = CommandType.Text
        objcommand.CommandText = sql
        objcommand.Connection = myconnection
        objdatareader = objcommand.ExecuteReader()
        ' Concatenating with "" turns a DBNull column into an empty string; the key column is
        ' added without it.
        While objdatareader.Read()
            lsvitm = lst.Items.Add(objdatareader.Item("Codice_Categoria"))
            lsvsub = lsvitm.SubItems.Add(objdatareader.Item("Descrizione_Categoria") & "")
            lsvsub = lsvitm.SubItems.Add(objdatareader.Item("NoteCategoria") & "")
            lsvsub = lsvitm.SubItems.Add(objdatareader.Item("ImgCategoria") & "")
        End While

        objdatareader.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "clscategoriamerceolgoiga.caricalistacategoria", Err.Description)
        Else
        End If

    End Sub


    Sub InserisciCategoriaMerceologica()
        ' The escaped text stays in the public field after the call, so the field no longer holds
        ' what the caller set.
        Descrizione_Categoria = Replace(Descrizione_Categoria, "'", "''")
        Dim strlistfild As String = "Descrizione_Categoria"
        ' Example: "Dell'Arte" with empty notes gives fields "Descrizione_Categoria,ImgCategoria"
        ' and values "'Dell''Arte',?".
        Dim strlistvale As String = "'" & Descrizione_Categoria & "'"
        ' In VB string comparison Nothing equals "", so unset notes are left out of the insert
        ' entirely.
        If NoteCategoria <> "" Then
            NoteCategoria = Replace(NoteCategoria, "'", "''")
            strlistfild = strlistfild + ",NoteCategoria"
            strlistvale = strlistvale + ",'" & NoteCategoria & "'"
        End If

        strlistfild = strlistfild + ",ImgCategoria"
        ' ImgCategoria is always inserted, through the single "?" placeholder that the parameter
        ' below fills.
        strlistvale = strlistvale + ",?"

        strsql = "insert into Categoria_Merceologica (" & strlistfild & ")values(" & strlistvale & ")"
        Dim myCommand As New OleDbCommand(strsql, myconnection)
        ' OleDb binds parameters by position, not by name, so this one must stay the only one
        ' added. A Nothing path is stored as an empty string.
        myCommand.Parameters.AddWithValue("@ImgCategoria", If(ImgCategoria, ""))
        myCommand.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Every column is written: an empty field sets that column to Null. So a partial update still
    ''' requires the caller to reload the unchanged values into the fields first.
    ''' </summary>
    Sub Modifica(ByVal Codice_Categoria As Long)
        strsql = "update Categoria_Merceologica SET "
        If Descrizione_Categoria <> "" Then
            Descrizione_Categoria = Replace(Descrizione_Categoria, "'", "''")
            Dim strCampoVal As String = "Descrizione_Categoria"
            strsql = strsql & strCampoVal & "='" & Descrizione_Categoria & "'"
        Else
            strsql = strsql & "Descrizione_Categoria=Null"
        End If
        If NoteCategoria <> "" Then
            NoteCategoria = Replace(NoteCategoria, "'", "''")
            Dim strCampoVal As String = "NoteCategoria"
            strsql = strsql & "," & strCampoVal & "='" & NoteCategoria & "'"
        Else
            strsql = strsql & ",NoteCategoria=Null"
        End If

        ' Both checks on ImgCategoria must agree, so that a "?" placeholder exists exactly when a
        ' parameter is added below.
        If ImgCategoria <> "" Then
            Dim strCampoVal As String = "ImgCategoria"
            strsql = strsql & "," & strCampoVal & "=?"
        Else
            strsql = strsql & ",ImgCategoria=Null"
        End If


        ' Example: Descrizione "A", empty notes, empty image and code 7 give "update
        ' Categoria_Merceologica SET
        ' Descrizione_Categoria='A',NoteCategoria=Null,ImgCategoria=Null where Codice_Categoria =
        ' 7".
        strsql = strsql & " where Codice_Categoria = " & Codice_Categoria
        Dim myCommand As New OleDbCommand(strsql, myconnection)
        If ImgCategoria <> "" Then
            myCommand.Parameters.AddWithValue("@ImgCategoria", ImgCategoria)
        End If
        myCommand.ExecuteNonQuery()
    End Sub


    ''' <summary>
    ''' count(*) always returns one row. Its value is concatenated into a string and converted back
    ''' to Long, for example 12 becomes "12" and then 12. The result is 0 only when the reader has
    ''' no row.
    ''' </summary>
    Function NumeroCategoriaMerceologica() As Long
        Dim commandObj2 As New OleDbCommand
        commandObj2.CommandType = CommandType.Text
        commandObj2.CommandText = "select count(*) as Numero from Categoria_Merceologica"
        commandObj2.Connection = myconnection
        Dim objdatareader As OleDbDataReader
        objdatareader = commandObj2.ExecuteReader
        objdatareader.Read()
        If objdatareader.HasRows Then
            NumeroCategoriaMerceologica = objdatareader.Item("Numero") & ""
        End If
        objdatareader.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "clsncategoriamerceologica.numerocategorei", Err.Description)
        Else
        End If
    End Function

    Sub CancellaCategoriaMerceologica(ByVal Codice_Categoria As Long)
        ' The Long key is appended straight into the text, so only that numeric code decides which
        ' row is removed.
        strsql = "DELETE * FROM Categoria_Merceologica WHERE Codice_Categoria = " & Codice_Categoria
        Dim myCommand As New OleDbCommand(strsql, myconnection)
        myCommand.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' The connection is opened here and shared by every method, and each reader is closed before
    ''' its method returns. Each instance should therefore end with ChiudiConnessione.
    ''' </summary>
    Sub New()
        myconnection = New OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        myconnection.Open()
    End Sub
    Sub ChiudiConnessione()
        myconnection.Close()
    End Sub
End Class
''' <summary>
''' Read-only listing of towns and provinces over its own open connection.
''' </summary>
Public Class CLS_Citta
    Private myconnection As OleDbConnection


    Sub CaricaListaCitta(ByVal lst As System.Windows.Forms.ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "")
        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = My.Resources._CLS_Citta.ListaCitta
        lst.Columns.Add(My.Resources._CLS_Citta.Citta, 350, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Citta.CPointAPointPPoint, 75, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Citta.Provincia, 75, HorizontalAlignment.Left)

        Dim sql As String
        Dim objcommand As OleDbCommand
        Dim objdatareader As OleDbDataReader

        Dim lsvitm As ListViewItem

        Dim lsvsub As ListViewItem.ListViewSubItem

        ' The INNER JOIN drops any town whose ProvinciaID has no matching province, so such towns
        ' never reach the list.
        sql = "SELECT Comuni.Comune, Province.Provincia, Comuni.CAP FROM Province INNER JOIN Comuni ON Province.ProvinciaID = Comuni.ProvinciaID"

        objcommand = New OleDbCommand()
        objcommand.CommandType = CommandType.Text
        objcommand.CommandText = sql
        objcommand.Connection = myconnection
        objdatareader = objcommand.ExecuteReader()
        While objdatareader.Read()
            ' The columns are town, postal code and province, in the same order as the headers
            ' added above.
            lsvitm = lst.Items.Add(objdatareader.Item("Comune") & "")
            lsvsub = lsvitm.SubItems.Add(objdatareader.Item("CAP") & "")
            lsvsub = lsvitm.SubItems.Add(objdatareader.Item("Provincia") & "")

        End While

        objdatareader.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
        Else
        End If

    End Sub

    Sub CaricaListaprovincie(ByVal lst As System.Windows.Forms.ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "")
        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = My.Resources._CLS_Citta.Listaprovincie
        lst.Columns.Add(My.Resources._CLS_Citta.Provincia, 75, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Citta.CPointAPointPPoint, 75, HorizontalAlignment.Left)


        Dim sql As String
        Dim objcommand As OleDbCommand
        Dim objdatareader As OleDbDataReader

        Dim lsvitm As ListViewItem

        Dim lsvsub As ListViewItem.ListViewSubItem

        ' The LEFT JOIN with GROUP BY gives one row per province, paired with the Access First()
        ' of its towns' CAP values. A province with no towns still appears, with an empty CAP
        ' column.
        sql = "SELECT Province.Provincia, First(Comuni.CAP) AS FirstOfCAP  FROM Province LEFT JOIN Comuni ON Province.ProvinciaID = Comuni.ProvinciaID   GROUP BY Province.Provincia "

        objcommand = New OleDbCommand()
        objcommand.CommandType = CommandType.Text
        objcommand.CommandText = sql
        objcommand.Connection = myconnection
        objdatareader = objcommand.ExecuteReader()
        While objdatareader.Read()
            lsvitm = lst.Items.Add(objdatareader.Item("Provincia") & "")
            lsvsub = lsvitm.SubItems.Add(objdatareader.Item("FirstOfCAP") & "")

        End While

        objdatareader.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
        Else
        End If

    End Sub

    Sub New()
        myconnection = New OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        myconnection.Open()
    End Sub
    Sub ChiudiConnessione()
        myconnection.Close()
    End Sub
End Class

''' <summary>
''' Towns are identified by the Comune name, not by a numeric key. Cap and ProvinciaID are held as
''' strings and written as quoted text.
''' </summary>
Public Class CLS_Comuni
    Public Comune As String
    Public Cap As String
    Public ProvinciaID As String
    Private myconnection As OleDbConnection

    Sub CaricaListaLocalita(ByVal lst As System.Windows.Forms.ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "")
        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = My.Resources._CLS_Comuni.ListaComuni
        lst.Columns.Add(My.Resources._CLS_Comuni.Comune, 110, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Comuni.CAP, 100, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Comuni.Provincia, 100, HorizontalAlignment.Left)
        ' A hidden zero-width fourth column (subitem index 3) carries ProvinciaID, so a selected
        ' row yields the province key without a second query.
        lst.Columns.Add("ProvinciaID", 0, HorizontalAlignment.Left)

        Dim sql As String
        Dim objcommand As OleDbCommand
        Dim objdatareader As OleDbDataReader

        Dim lsvitm As ListViewItem

        Dim lsvsub As ListViewItem.ListViewSubItem

        ' The LEFT JOIN keeps towns without a matching province; for those rows Provincia reads as
        ' an empty string.
        sql = " SELECT comuni.Comune, comuni.CAP, Province.Provincia, comuni.ProvinciaID  FROM comuni LEFT JOIN Province ON comuni.ProvinciaID = Province.ProvinciaID order by comune"

        objcommand = New OleDbCommand()
        objcommand.CommandType = CommandType.Text
        objcommand.CommandText = sql
        objcommand.Connection = myconnection
        objdatareader = objcommand.ExecuteReader()
        While objdatareader.Read()
            lsvitm = lst.Items.Add(objdatareader.Item("Comune"))
            lsvsub = lsvitm.SubItems.Add(objdatareader.Item("CAP") & "")
            lsvsub = lsvitm.SubItems.Add(objdatareader.Item("Provincia") & "")
            lsvsub = lsvitm.SubItems.Add(objdatareader.Item("ProvinciaID") & "")
        End While

        objdatareader.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "clsLocalita.caricaalitaclocalita", Err.Description)
        Else
        End If

    End Sub

    Sub CaricaListaProvincie(ByVal lst As System.Windows.Forms.ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "")
        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = My.Resources._CLS_Comuni.ListaComuni
        lst.Columns.Add(My.Resources._CLS_Comuni.Provincia, 100, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Comuni.CAP, 70, HorizontalAlignment.Left)

        Dim sql As String
        Dim objcommand As OleDbCommand
        Dim objdatareader As OleDbDataReader

        Dim lsvitm As ListViewItem

        Dim lsvsub As ListViewItem.ListViewSubItem

        ' The second column is filled with ProvinciaID, so each row pairs the province name with
        ' its key.
        sql = " SELECT Province.Provincia, Province.ProvinciaID  FROM(Province)  GROUP BY Province.Provincia, Province.ProvinciaID order by provincia"

        objcommand = New OleDbCommand()
        objcommand.CommandType = CommandType.Text
        objcommand.CommandText = sql
        objcommand.Connection = myconnection
        objdatareader = objcommand.ExecuteReader()
        While objdatareader.Read()
            lsvitm = lst.Items.Add(objdatareader.Item("Provincia"))
            lsvsub = lsvitm.SubItems.Add(objdatareader.Item("ProvinciaID") & "")
        End While

        objdatareader.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "clsLocalita.caricaalitaclocalita", Err.Description)
        Else
        End If

    End Sub


    ''' <summary>
    ''' Comune is always inserted. Cap and ProvinciaID are added only when non-empty, so an empty
    ''' value leaves the column to the table's default.
    ''' </summary>
    Sub InserisciLocalita()
        Comune = Replace(Comune, "'", "''")
        Dim strlistfild As String = "Comune"
        Dim strlistvale As String = "'" & Comune & "'"
        If Cap <> "" Then
            Cap = Replace(Cap, "'", "''")
            strlistfild = strlistfild + ",CAP"
            strlistvale = strlistvale + ",'" & Cap & "'"
        End If

        If ProvinciaID <> "" Then
            ProvinciaID = Replace(ProvinciaID, "'", "''")
            strlistfild = strlistfild + ",ProvinciaID"
            strlistvale = strlistvale + ",'" & ProvinciaID & "'"
        End If


        strsql = "insert into Comuni (" & strlistfild & ")values(" & strlistvale & ")"
        Dim myCommand As New OleDbCommand(strsql, myconnection)
        myCommand.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' CodComune is the town's current name, used as the key. The Comune field may carry a new
    ''' name, which replaces it.
    ''' </summary>
    Sub Modifica(ByVal CodComune As String)
        strsql = "update Comuni SET "
        If Comune <> "" Then
            Comune = Replace(Comune, "'", "''")
            Dim strCampoVal As String = "Comune"
            strsql = strsql & strCampoVal & "='" & Comune & "'"
        Else
            strsql = strsql & "Comune=Null"
        End If
        If Cap <> "" Then
            Cap = Replace(Cap, "'", "''")
            Dim strCampoVal As String = "CAP"
            strsql = strsql & "," & strCampoVal & "='" & Cap & "'"
        Else
            strsql = strsql & ",CAP=Null"
        End If

        If ProvinciaID <> "" Then
            ProvinciaID = Replace(ProvinciaID, "'", "''")
            Dim strCampoVal As String = "ProvinciaID"
            strsql = strsql & "," & strCampoVal & "='" & ProvinciaID & "'"
        Else
            strsql = strsql & ",ProvinciaID=Null"
        End If

        ' The key is matched by name, so every row sharing that name is updated together.
        strsql = strsql & " where Comune = ?"
        Dim myCommand As New OleDbCommand(strsql, myconnection)
        ' The only "?" is in the WHERE clause, so this one positional parameter binds to it.
        ' Nothing becomes "".
        myCommand.Parameters.AddWithValue("@CodComune", If(CodComune, ""))
        myCommand.ExecuteNonQuery()
    End Sub


    ''' <summary>
    ''' Same count-then-convert pattern as the category count: one row, with the value turned into a
    ''' Long.
    ''' </summary>
    Function NumeroComuni() As Long
        Dim commandObj2 As New OleDbCommand
        commandObj2.CommandType = CommandType.Text
        commandObj2.CommandText = "select count(*) as Numero from Comuni"
        commandObj2.Connection = myconnection
        Dim objdatareader As OleDbDataReader
        objdatareader = commandObj2.ExecuteReader
        objdatareader.Read()
        If objdatareader.HasRows Then
            NumeroComuni = objdatareader.Item("Numero") & ""
        End If
        objdatareader.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "clscomuni.umerocomuni", Err.Description)
        Else
        End If
    End Function

    Sub CancellaComune(ByVal Comune As String)
        ' Deletes every town whose name equals the argument. The parameter, not the public Comune
        ' field, supplies the name.
        strsql = "DELETE * FROM Comuni WHERE Comune = ?"
        Dim myCommand As New OleDbCommand(strsql, myconnection)
        myCommand.Parameters.AddWithValue("@Comune", If(Comune, ""))
        myCommand.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Passing False builds the connection without opening it. The query methods then run against a
    ''' closed connection.
    ''' </summary>
    Sub New(Optional ByVal Connetti As Boolean = True)
        myconnection = New OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        If Connetti Then myconnection.Open()
    End Sub


    Sub ChiudiConnessione()
        myconnection.Close()
    End Sub
End Class
