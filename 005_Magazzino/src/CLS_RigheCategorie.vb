''' <summary>
''' Wraps one OleDb connection that the constructor opens and ChiudiConnessione closes, and every
''' query method runs on it, so calls must come between those two. The list methods clear a WinForms
''' ListView and fill it with category code and description rows from Categoria_Merceologica, either
''' all of them, filtered against righecategoria, or joined to supercategory names. CercaCategoria
''' copies one category into the public fields, which Modifica then writes back with an UPDATE.
''' EsisteCategIntrad_Categ checks trad_categ for a row with a given code and language number.
''' </summary>
Public Class CLS_RigheCategorie
    Dim Conn As OleDb.OleDbConnection
    Public Codice_Categoria As String
    Public DescCateg As String
    Public IcoCategoria As String
    ''' <summary>
    ''' Returns True when trad_categ has at least one row for the code and language, judged by
    ''' HasRows alone without reading a row; the code is a positional parameter while lingua is
    ''' joined into the SQL text.
    ''' </summary>
    Public Function EsisteCategIntrad_Categ(ByVal Codice_Categoria As String, ByVal lingua As Double) As Boolean
        Dim Cmd As New OleDb.OleDbCommand
        Dim i As Integer
        Dim RsMov As OleDb.OleDbDataReader
        Dim sSql As String

        sSql = "SELECT Codice_Categoria from trad_categ where " & _
            "Codice_Categoria = ? and lingua=" & lingua & ""

        Cmd.CommandType = CommandType.Text
        Cmd.CommandText = sSql
        Cmd.Connection = Conn
        ' Appending "" turns a Nothing code into an empty string before it becomes the parameter
        ' value.
        Cmd.Parameters.AddWithValue("?", Codice_Categoria & "")
        RsMov = Cmd.ExecuteReader
        If RsMov.HasRows = True Then
            EsisteCategIntrad_Categ = True
        Else
            EsisteCategIntrad_Categ = False
        End If
        RsMov.Close()

    End Function
    ''' <summary>
    ''' Keeps only categories whose code appears as rcodCategoria in righecategoria, ordered by
    ''' description, with a visible code column 100 wide.
    ''' </summary>
    Public Sub CaricaListaCategConRaggr(ByVal lst As ListView)
        Dim Cmd As New OleDb.OleDbCommand
        Dim LstItm As ListViewItem
        Dim LstSub As ListViewItem.ListViewSubItem
        Dim Rec As OleDb.OleDbDataReader
        Dim sSql As String
        Dim r As Integer
        Dim itmX As ListViewItem
        lst.Items.Clear()
        lst.Columns.Clear()

        lst.Columns.Add("Codice_Categoria", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Descrizione", 120, HorizontalAlignment.Left)
        sSql = "SELECT *  FROM  Categoria_Merceologica WHERE Categoria_Merceologica." & _
        "Codice_Categoria In (SELECT righecategoria.rcodCategoria FROM righecategoria) order by Descrizione_Categoria"
        Cmd.CommandType = CommandType.Text
        Cmd.CommandText = sSql
        Cmd.Connection = Conn
        Rec = Cmd.ExecuteReader

        ' r is the index of the item just added, so its description subitem lands on the same row;
        ' this relies on the list having been cleared above so indices start at 0.
        Do While Rec.Read
            lst.Items.Add(Rec.Item("Codice_Categoria") & "")
            lst.Items(r).SubItems.Add(Rec.Item("Descrizione_Categoria") & "")
            r = r + 1
        Loop
        Rec.Close()

    End Sub
    ''' <summary>
    ''' Keeps categories whose code is not used as RcodSottoCategoria in RigheCategoria; the code
    ''' column has width 0, so it is hidden yet still held as each item's Text.
    ''' </summary>
    Public Sub CaricaListaCategSenzaRaggr(ByVal lst As ListView)
        Dim Cmd As New OleDb.OleDbCommand
        Dim LstItm As ListViewItem
        Dim LstSub As ListViewItem.ListViewSubItem
        Dim Rec As OleDb.OleDbDataReader
        Dim sSql As String
        Dim r As Integer
        Dim itmX As ListViewItem
        lst.Items.Clear()
        lst.Columns.Clear()
        lst.Columns.Add("Codice_Categoria", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Descrizione", 200, HorizontalAlignment.Left)
        sSql = "SELECT *  FROM  Categoria_Merceologica WHERE Categoria_Merceologica." & _
        "Codice_Categoria Not In  (SELECT " & _
        "RigheCategoria.RcodSottoCategoria FROM RigheCategoria) order by Descrizione_Categoria"
        Cmd.CommandType = CommandType.Text
        Cmd.CommandText = sSql
        Cmd.Connection = Conn
        Rec = Cmd.ExecuteReader

        Do While Rec.Read
            lst.Items.Add(Rec.Item("Codice_Categoria") & "")
            lst.Items(r).SubItems.Add(Rec.Item("Descrizione_Categoria") & "")
            r = r + 1
        Loop
        Rec.Close()
    End Sub
    ''' <summary>
    ''' Lists every category, ordered by description, with the same hidden code column.
    ''' </summary>
    Public Sub CaricaListaCategorie(ByVal lst As ListView)
        Dim Cmd As New OleDb.OleDbCommand
        Dim LstItm As ListViewItem
        Dim LstSub As ListViewItem.ListViewSubItem
        Dim Rec As OleDb.OleDbDataReader
        Dim sSql As String
        Dim r As Integer
        Dim itmX As ListViewItem
        lst.Items.Clear()
        lst.Columns.Clear()
        lst.Columns.Add("Codice_Categoria", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Descrizione", 120, HorizontalAlignment.Left)

        sSql = "SELECT Categoria_Merceologica.* " & _
            "from Categoria_Merceologica order by Descrizione_Categoria"

        Cmd.CommandType = CommandType.Text
        Cmd.CommandText = sSql
        Cmd.Connection = Conn
        Rec = Cmd.ExecuteReader

        Do While Rec.Read
            lst.Items.Add(Rec.Item("Codice_Categoria") & "")
            lst.Items(r).SubItems.Add(Rec.Item("Descrizione_Categoria") & "")
            r = r + 1
        Loop
        Rec.Close()
    End Sub
    ''' <summary>
    ''' Shows each category with its supercategory name and paints red the rows linked to the given
    ''' supercategory code.
    ''' </summary>
    Public Sub CaricaListaCategorieConControlloCateg(ByVal lst As ListView, ByVal RCodSuperCategoria As String)
        Dim Cmd As New OleDb.OleDbCommand
        Dim LstItm As ListViewItem
        Dim LstSub As ListViewItem.ListViewSubItem
        Dim Rec As OleDb.OleDbDataReader
        Dim sSql As String
        Dim r As Integer
        Dim itmX As ListViewItem
        lst.Items.Clear()
        lst.Columns.Clear()
        lst.Columns.Add("Codice_Categoria", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Descrizione", 120, HorizontalAlignment.Left)
        lst.Columns.Add("Supercategoria", 100, HorizontalAlignment.Left)
        sSql = "SELECT Categoria_Merceologica.Descrizione_Categoria, righesupercategoria.RCodSuperCategoria, " & _
        "supercategorie.Supercategoria, " & _
        "Categoria_Merceologica.Codice_Categoria " & _
        " FROM supercategorie RIGHT JOIN (righesupercategoria RIGHT JOIN Categoria_Merceologica ON " & _
        "righesupercategoria.RcodSupercategoria = Categoria_Merceologica.Codice_Categoria)  " & _
        "ON supercategorie.CodSuperCategoria = righesupercategoria.RCodSuperCategoria order by  " & _
        "Categoria_Merceologica.Descrizione_Categoria"

        ' This assignment replaces the earlier query text; the RIGHT JOINs keep every category
        ' even without a supercategory link, so Supercategoria and RCodSuperCategoria can be null
        ' and become "" through & "".
        sSql = "SELECT Categoria_Merceologica.Descrizione_Categoria, righesupercategoria.RcodSupercategoria, " & _
        "supercategorie.Supercategoria " & _
        " , Categoria_Merceologica.Codice_Categoria " & _
        "FROM (supercategorie RIGHT JOIN righesupercategoria ON " & _
        "supercategorie.CodSuperCategoria  = righesupercategoria.RcodSupercategoria) RIGHT JOIN " & _
        "Categoria_Merceologica ON righesupercategoria.RcodCategoria = " & _
        "Categoria_Merceologica.Codice_Categoria ORDER BY Categoria_Merceologica.Descrizione_Categoria"
        Cmd.CommandType = CommandType.Text
        Cmd.CommandText = sSql
        Cmd.Connection = Conn
        Rec = Cmd.ExecuteReader

        Do While Rec.Read
            lst.Items.Add(Rec.Item("Codice_Categoria") & "")
            lst.Items(r).SubItems.Add(Rec.Item("Descrizione_Categoria") & "")
            lst.Items(r).SubItems.Add(Rec.Item("Supercategoria") & "")
            ' Only the argument is trimmed: " S1 " becomes "S1" and matches rows whose column
            ' holds exactly "S1". An unlinked category yields "", so a blank or all-space argument
            ' paints every unlinked category red.
            If Rec.Item("RCodSuperCategoria") & "" = Trim(RCodSuperCategoria) Then lst.Items(r).BackColor = Color.Red
            r = r + 1
        Loop
        Rec.Close()
    End Sub


    ''' <summary>
    ''' Fills the public fields from the first matching row; when nothing matches, the fields keep
    ''' their earlier values.
    ''' </summary>
    Public Sub CercaCategoria(ByVal Codice_Categoria As String)
        Dim Cmd As New OleDb.OleDbCommand
        Dim Rec As OleDb.OleDbDataReader
        Dim sSql As String
        Dim r As Integer

        sSql = "SELECT * from Categoria_Merceologica where " & _
            "Codice_Categoria = ?"
        Cmd.CommandType = CommandType.Text
        Cmd.CommandText = sSql
        Cmd.Connection = Conn
        Cmd.Parameters.AddWithValue("?", Codice_Categoria & "")
        Rec = Cmd.ExecuteReader
        If Rec.HasRows = True Then
            Rec.Read()
            IcoCategoria = Rec.Item("icoCategoria") & ""
            Me.Codice_Categoria = Rec.Item("Codice_Categoria") & ""
            DescCateg = Rec.Item("desccateg") & ""
        End If
        Rec.Close()
    End Sub
    ''' <summary>
    ''' Builds an UPDATE from IcoCategoria and, when non-empty, DescCateg, doubling single quotes
    ''' inside each value. It returns the exception message if execution throws; otherwise no value
    ''' is assigned and the result is Nothing.
    ''' </summary>
    Public Function Modifica(ByVal Codice_Categoria As Long) As String
        Dim Cmd As OleDb.OleDbCommand
        Dim Riga As String
        Dim StringaRiga As String

        StringaRiga = StringaRiga & "IcoCategoria='" & Replace(IcoCategoria, "'", "''") & "',"
        If DescCateg <> "" Then StringaRiga = StringaRiga & "DescCateg='" & Replace(DescCateg, "'", "''") & "',"
        ' Drops the trailing comma, e.g. IcoCategoria "a'b" with DescCateg "" gives
        ' "IcoCategoria='a''b'," and then "IcoCategoria='a''b'". IcoCategoria is always appended,
        ' so the string is never empty here.
        StringaRiga = Mid(StringaRiga, 1, Len(StringaRiga) - 1)

        Riga = "update Categoria_Merceologica set " & StringaRiga & " where Codice_Categoria = '" & Codice_Categoria & "'"

        Cmd = New OleDb.OleDbCommand(Riga, Conn)
        Try
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            Modifica = ex.Message
        End Try

    End Function

    ''' <summary>
    ''' The connection opens at construction from strConn, so a failed open throws out of New and no
    ''' instance is returned.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        Conn = New OleDb.OleDbConnection
        Conn.ConnectionString = strConn
        Conn.Open()
    End Sub
    ''' <summary>
    ''' After this, any query method throws on execute, because each one uses Conn.
    ''' </summary>
    Public Sub ChiudiConnessione()
        Conn.Close()

    End Sub
End Class
