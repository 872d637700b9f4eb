' Manages supercategory records and their links to merchandise categories in righeSupercategoria,
' and fills ListViews from them. The constructor opens a private connection from strConn, and
' every method except Get_DT runs on it, so it stays open until ChiudiConnessione is called. The
' public fields act as one record buffer. CercaSupercategoria loads img, Supercategoria and
' CodSupercategoria into them, while Modifica and InserisciSupercategoria build their column lists
' from whichever fields are non-empty. UploadImmagini reads each supercategory's image name and
' sends that file over FTP into a folder named after its code.
Imports System.Data.OleDb
Imports System.Net

Public Class CLS_Supercategorie

    Public Codice_Categoriaeg As String
    Public img As String
    Public CodSupercategoria As Long
    Public Supercategoria As String

    Dim Conn As OleDbConnection

    ''' <summary>
    ''' Runs the given query on the caller's connection, not the instance's, or reads the whole
    ''' Supercategorie table when no query is given, and returns the filled table. The query text is
    ''' also stored in strsql, which is shared outside this method.
    ''' </summary>
    Public Function Get_DT(ByVal Conn As OleDb.OleDbConnection, Optional ByVal _strsql As String = "") As DataTable
        Dim oDTCategoria As New DataTable
        Dim oDACategoria As OleDb.OleDbDataAdapter

        If _strsql <> "" Then
            strsql = _strsql
        Else
            strsql = "SELECT * FRom Supercategorie"
        End If

        oDACategoria = New OleDb.OleDbDataAdapter(strsql, Conn)
        oDACategoria.Fill(oDTCategoria)

        Return oDTCategoria

    End Function

    ''' <summary>
    ''' For each row it first tries to create the remote folder sito/ImgCateg/FTPguid/code. Any
    ''' failure there, such as an existing folder, is swallowed, so the upload for that row still
    ''' runs.
    ''' </summary>
    Sub UploadImmagini(ByVal sito As String, ByVal user As String, ByVal pass As String, ByVal UltimoUpload As String)

        ' Creo cartella di upload
        If UltimoUpload = "" Then UltimoUpload = "2000-01-01"

        Dim sql As String = " SELECT CodSupercategoria,img from Supercategorie "
        Dim cmd As New OleDbCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = sql
        cmd.Connection = Conn
        Dim rs As OleDbDataReader
        rs = cmd.ExecuteReader()
        Dim Cartella As String
        While rs.Read
            Try

                ' Creo la nuova cartella
                Dim request As FtpWebRequest = CType(WebRequest.Create(sito & "/ImgCateg/" & FTPguid & "/" & rs("CodSupercategoria")), FtpWebRequest)
                request.Credentials = New NetworkCredential(user, pass)
                request.Method = WebRequestMethods.Ftp.MakeDirectory
                Dim response As FtpWebResponse = request.GetResponse()
                Dim newstream As System.IO.Stream = response.GetResponseStream()
                newstream.Close()
                response.Close()
            Catch ex As Exception
                ' The error response is closed so its FTP connection is released before the next
                ' row's requests.
                If TypeOf ex Is WebException AndAlso CType(ex, WebException).Response IsNot Nothing Then CType(ex, WebException).Response.Close()
                Dim aa = "cartella gia' esistente"
            End Try


            ' Local path example: code 3 with img "a.jpg" gives the application folder followed by
            ' \ImgCateg\3\a.jpg.
            Cartella = My.Application.Info.DirectoryPath & "\ImgCateg\" & rs("CodSupercategoria") & "\" & rs("img") & ""
            UploadFile(sito & "\ImgCateg\" & FTPguid & "\" & rs("CodSupercategoria"), user, pass, Cartella, rs("img"))
        End While
        rs.Close()

    End Sub

    ''' <summary>
    ''' Rebuilds the columns as code, name and image, then adds one item per row. The counter i is
    ''' the index of the item just added, so its subitems attach to the right row; this works
    ''' because the list was cleared first.
    ''' </summary>
    Sub CaricaListaSupercategorie(ByVal lst As ListView, ByVal frm As Form)
        Dim rs As OleDbDataReader
        Dim cmd As New OleDbCommand
        Dim i As Integer

        frm.Text = "Lista Supercategorieorie"
        lst.Items.Clear()
        lst.Columns.Clear()
        lst.Columns.Add("CodSupercategoria", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Supercategoria", 100, HorizontalAlignment.Left)

        lst.Columns.Add("Immagine", 100, HorizontalAlignment.Left)

        ' DISTINCT covers all three selected columns, so only rows equal in all of them collapse
        ' into one.
        Dim sql As String = "SELECT distinct img,Supercategorie.Supercategoria, Supercategorie.CodSupercategoria FROM Supercategorie"

        cmd.CommandType = CommandType.Text
        cmd.CommandText = sql
        cmd.Connection = Conn

        rs = cmd.ExecuteReader()

        While rs.Read
            lst.Items.Add(rs("CodSupercategoria") & "")
            lst.Items(i).SubItems.Add(rs("Supercategoria") & "")
            lst.Items(i).SubItems.Add(rs("img") & "")

            i = i + 1
        End While
        rs.Close()

    End Sub

    ''' <summary>
    ''' Updates only the non-empty fields. Each adds "col=?," and its value in the same order,
    ''' because OLE DB binds ? parameters by position. Example: img "x.png" and Supercategoria
    ''' "Pasta" give "img=?,Supercategoria=?" with the values in that order.
    ''' </summary>
    Public Sub Modifica(ByVal CodSupercategoria As Long)

        Dim cmd As OleDbCommand
        Dim CLM_Value As String = ""
        Dim Valori As New List(Of String)
        If Codice_Categoriaeg <> "" Then
            CLM_Value = CLM_Value & "Codice_Categoriaeg=?,"
            Valori.Add(Codice_Categoriaeg)
        End If

        If img <> "" Then
            CLM_Value = CLM_Value & "img=?,"
            Valori.Add(img)
        End If
        If Supercategoria <> "" Then
            CLM_Value = CLM_Value & "Supercategoria=?,"
            Valori.Add(Supercategoria)
        End If

        ' At least one field must be non-empty. With none, Len is 0 and Mid gets a length of -1,
        ' which raises an error.
        CLM_Value = Mid(CLM_Value, 1, Len(CLM_Value) - 1) 'leva la virgola

        ' The code is appended as a number rather than bound, so it adds no ? after the SET
        ' placeholders and the parameter order still matches.
        Dim Str As String = "update Supercategorie set " & CLM_Value & " where CodSupercategoria = " & CodSupercategoria

        cmd = New OleDbCommand(Str, Conn)
        For Each Valore As String In Valori
            cmd.Parameters.AddWithValue("?", Valore)
        Next
        cmd.ExecuteNonQuery() 'fa l'update
    End Sub

    ''' <summary>
    ''' Returns True when any row matches. "1 =1" lets each filter be appended with " and". A zero
    ''' code or an empty name skips that filter, so with both defaults the result is True whenever
    ''' the table has any row.
    ''' </summary>
    Public Function CercaDuplicatiSupercategoria(Optional ByVal CodSupercategoria As Long = 0, Optional ByVal Supercategoria As String = "") As Boolean
        Dim str As String
        Dim cmd As New OleDbCommand
        Dim rs As OleDbDataReader

        str = "select * from Supercategorie where 1 =1 "

        If CodSupercategoria <> 0 Then str = str & " and CodSupercategoria = " & CodSupercategoria
        If Supercategoria <> "" Then
            str = str & " and Supercategoria = ?"
            cmd.Parameters.AddWithValue("?", Supercategoria)
        End If

        cmd.CommandType = CommandType.Text
        cmd.CommandText = str
        cmd.Connection = Conn

        rs = cmd.ExecuteReader()

        If rs.HasRows = True Then
            CercaDuplicatiSupercategoria = True
        Else
            CercaDuplicatiSupercategoria = False
        End If


        rs.Close()
    End Function
    ''' <summary>
    ''' Returns the highest code plus one. Example: codes 1, 4 and 7 give 8. On an empty table MAX
    ''' is NULL and NULL+1 stays NULL, so the DBNull check yields 1.
    ''' </summary>
    Function RestituisciNuovoCodiceSupercategoria() As Long
        Dim str As String
        Dim cmd As New OleDbCommand
        Dim rs As OleDbDataReader


        str = "select max(Supercategorie.CodSupercategoria) +1  as codice from Supercategorie  "

        cmd.CommandType = CommandType.Text
        cmd.CommandText = str
        cmd.Connection = Conn

        rs = cmd.ExecuteReader()

        If rs.HasRows = True Then
            rs.Read()
            RestituisciNuovoCodiceSupercategoria = IIf(IsDBNull(rs("codice")), 1, rs("codice"))
        Else
            RestituisciNuovoCodiceSupercategoria = 1
        End If


        rs.Close()
    End Function

    ''' <summary>
    ''' Deletes the supercategory, then its category rows. A failed first delete is reported and the
    ''' second does not run. A failed second delete is not caught.
    ''' </summary>
    Sub CancellaSupercategoria(ByVal CodSupercategoria As Long)
        ' la cancellazione in cascata dipende se si è abilitata in Access
        ' In alternativa è bene cancellare manualmente anche le righe
        Dim Str As String
        Str = "Delete From Supercategorie where CodSupercategoria=" & CodSupercategoria
        Dim cmd As New OleDbCommand(Str, Conn)
        Try
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            ' Err is VB's error object, filled from the caught exception, so its Description and
            ' Source describe the failed delete.
            MsgBox("Errore " & Err.Description & " " & Err.Source & "InCancellazione Tabella:")
            Exit Sub
        End Try
        cmd = New OleDbCommand("Delete From righeSupercategoria where rCodSupercategoria=" & CodSupercategoria, Conn)
        cmd.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' Builds the column list and the value list in parallel. The code goes in inline as a number,
    ''' and img and the name go in as positional ? parameters. A zero code leaves that column out of
    ''' the insert. Example: code 12, empty img and name "Pasta" give
    ''' "(CodSupercategoria,Supercategoria) values(12,?)". Returns 0 when the insert fails.
    ''' </summary>
    Function InserisciSupercategoria() As Integer
        Dim Str As String
        Dim Linsert As String
        Dim CLM_Value As String
        Dim Valori As New List(Of String)

        If CodSupercategoria <> 0 Then
            Linsert = Linsert & "CodSupercategoria,"
            CLM_Value = CLM_Value & CodSupercategoria & ","
        End If
        If img <> "" Then
            Linsert = Linsert & "img,"
            CLM_Value = CLM_Value & "?,"
            Valori.Add(img)
        End If
        If Supercategoria <> "" Then
            Linsert = Linsert & "Supercategoria,"
            CLM_Value = CLM_Value & "?,"
            Valori.Add(Supercategoria)
        End If

        ' Linsert and CLM_Value start as Nothing, which VB concatenates as an empty string. If no
        ' field is set, Mid gets a length of -1 and raises an error.
        Linsert = Mid(Linsert, 1, Len(Linsert) - 1) 'leva la virgola
        CLM_Value = Mid(CLM_Value, 1, Len(CLM_Value) - 1) 'leva la virgola


        Str = "Insert into Supercategorie (" & Linsert & ") values(" & CLM_Value & ")"
        Dim cmd As New OleDbCommand(Str, Conn)
        For Each Valore As String In Valori
            cmd.Parameters.AddWithValue("?", Valore)
        Next
        Try
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & " inserisci")
            Return 0
        End Try

        ' @@IDENTITY is kept per connection, so it must be read on Conn right after the insert. It
        ' is read only when the insert succeeded.
        cmd = New OleDbCommand("SELECT@@IDENTITY", Conn)
        Dim identity As Object = cmd.ExecuteScalar()
        ' Without this assignment the function returns 0, the same value used for a failed insert.
        If identity <> Nothing Then
            InserisciSupercategoria = CInt(identity)
        End If

    End Function
    ''' <summary>
    ''' Removes one supercategory-to-category link. The supercategory code is inlined and the
    ''' category code is bound. Errors are shown to the user, not raised.
    ''' </summary>
    Sub RimuoviRigaSupercategoria(ByVal RCodSupercategoria As Long, ByVal RcodCategoria As String)
        Dim Str As String
        Str = "Delete From righeSupercategoria where RCodSupercategoria=" & RCodSupercategoria & " and RcodCategoria=?"
        Dim cmd As New OleDbCommand(Str, Conn)
        cmd.Parameters.AddWithValue("?", RcodCategoria)
        Try
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & "InCancellazione Tabella:")
        End Try


    End Sub

    ''' <summary>
    ''' Same pattern as InserisciSupercategoria. A zero code or an empty category code drops that
    ''' column, and at least one must be present. Errors are shown, not raised.
    ''' </summary>
    Sub InserisciRIgaSupercategoria(ByVal RCodSupercategoria As Long, ByVal RcodCategoria As String)
        Dim Str As String
        Dim Linsert As String
        Dim CLM_Value As String
        Dim Valori As New List(Of String)

        If RCodSupercategoria <> 0 Then
            Linsert = Linsert & "RCodSupercategoria,"
            CLM_Value = CLM_Value & RCodSupercategoria & ","
        End If
        If RcodCategoria <> "" Then
            Linsert = Linsert & "RcodCategoria,"
            CLM_Value = CLM_Value & "?,"
            Valori.Add(RcodCategoria)
        End If

        Linsert = Mid(Linsert, 1, Len(Linsert) - 1) 'leva la virgola
        CLM_Value = Mid(CLM_Value, 1, Len(CLM_Value) - 1) 'leva la virgola


        Str = "Insert into righeSupercategoria (" & Linsert & " ) values(" & CLM_Value & ")"
        Dim cmd As New OleDbCommand(Str, Conn)
        For Each Valore As String In Valori
            cmd.Parameters.AddWithValue("?", Valore)
        Next
        Try
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox("Errore " & Err.Description & " " & Err.Source & " inserisciTraduzioneArticolo")
        End Try


    End Sub

    ''' <summary>
    ''' The zero-width first column hides the category code but keeps it as each item's Text for
    ''' later lookups. The inner join lists only link rows whose category exists in
    ''' Categoria_Merceologica.
    ''' </summary>
    Sub CaricaListaCategorie(ByVal lst As ListView, ByVal CodSupercategoria As Long)
        Dim rs As OleDbDataReader
        Dim cmd As New OleDbCommand
        Dim i As Integer

        lst.Items.Clear()
        lst.Columns.Clear()
        lst.Columns.Add("Codice", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Categoria", 200, HorizontalAlignment.Left)


        Dim sql As String = "SELECT distinct righeSupercategoria.RcodCategoria, Categoria_Merceologica.Descrizione_Categoria " & _
                            " FROM righeSupercategoria INNER JOIN Categoria_Merceologica ON righeSupercategoria.rcodCategoria = Categoria_Merceologica.Codice_Categoria " & _
                             "where righeSupercategoria.rCodSupercategoria  =" & CodSupercategoria

        cmd.CommandType = CommandType.Text
        cmd.CommandText = sql
        cmd.Connection = Conn

        rs = cmd.ExecuteReader()

        While rs.Read
            lst.Items.Add(rs("RcodCategoria") & "")
            lst.Items(i).SubItems.Add(rs("Descrizione_Categoria") & "")
            i = i + 1
        End While
        rs.Close()

    End Sub

    ''' <summary>
    ''' Copies the first matching row into the public fields. When no row matches, the fields keep
    ''' the values they held before, and Codice_Categoriaeg is never touched.
    ''' </summary>
    Sub CercaSupercategoria(ByVal CodSupercategoria As Long)

        Dim rs As OleDbDataReader
        Dim cmd As New OleDbCommand
        Dim t As Integer
        Dim sql As String = "SELECT distinct img,Supercategorie.Supercategoria, Supercategorie.CodSupercategoria FROM Supercategorie where CodSupercategoria =" & CodSupercategoria

        cmd.CommandType = CommandType.Text
        cmd.CommandText = sql
        cmd.Connection = Conn
        rs = cmd.ExecuteReader()
        If rs.HasRows = True Then
            rs.Read()
            img = rs("img") & ""
            Supercategoria = rs("Supercategoria") & ""
            Me.CodSupercategoria = rs("CodSupercategoria")
        End If
        rs.Close()

    End Sub

    ''' <summary>
    ''' Each instance opens its own connection here, and it stays open until ChiudiConnessione.
    ''' </summary>
    Sub New()
        Conn = New OleDbConnection
        Conn.ConnectionString = strConn
        Conn.Open()
    End Sub

    Public Sub ChiudiConnessione()
        Conn.Close()
    End Sub


End Class
