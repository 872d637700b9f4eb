' Keeps the image records of articles in the OleDb table ImmaginiArticoli in step with an FTP site
' and a MySQL articoli table. A caller sets the public fields, then InserisciImmagine or Modifica
' builds the SQL from them. CancellaCartelleImmaginiArticoliCancellati walks ArticoliCancellati:
' for each code it removes the FTP folder, deletes the MySQL row, and finally empties the table.
' UploadImmaginiArticoli picks rows added after the last upload, creates the remote folder and
' sends both image files. Every method runs on myconnection, which a constructor must open or
' receive first and ChiudiConnessione closes.
Imports System.Data.OleDb
Imports System.Windows.Forms.ListViewItem

Public Class CLS_ImmaginiArticoli
    ''' <summary>
    ''' The public fields are the inputs that InserisciImmagine and Modifica turn into column
    ''' values, so they must be set before either call.
    ''' </summary>
    Public RcodArticolo As Long
    Public ImmagineMini As String
    Public immagineMaxi As String
    Public DataInserimento As String
    ''' <summary>
    ''' Shared by every method; the constructors set it, either by opening a new connection or by
    ''' taking the caller's.
    ''' </summary>
    Private myconnection As OleDb.OleDbConnection

    Public Sub CancellaCartelleImmaginiArticoliCancellati(ByVal sito As String, ByVal user As String, ByVal pass As String)

        Dim CMD As OleDb.OleDbCommand
        Dim myConn As New CLS_Connessioni
        Dim sqlConn As MySql.Data.MySqlClient.MySqlConnection
        Dim strconnMySql As String
        Dim MySqlComando As MySql.Data.MySqlClient.MySqlCommand
        ' Only the MySQL connection string is needed from CLS_Connessioni, so the helper object is
        ' released straight after.
        strconnMySql = myConn.ConnMysql

        sqlConn = New MySql.Data.MySqlClient.MySqlConnection
        myConn = Nothing
        'Apro la connessione
        sqlConn.ConnectionString = strconnMySql
        sqlConn.Open()
        '=============================================================='
        Dim strsql As String
        strsql = " SELECT * from ArticoliCancellati "
        CMD = New OleDbCommand
        CMD.CommandType = CommandType.Text
        CMD.CommandText = strsql
        CMD.Connection = myconnection
        ' The reader keeps myconnection busy for the whole loop, so the MySQL deletes run on their
        ' own connection sqlConn.
        Dim rs As OleDb.OleDbDataReader = CMD.ExecuteReader
        While rs.Read

            ' If removing the folder for a row throws, for example because the folder does not
            ' exist, the error is ignored and the articoli row is still deleted.
            Try
                Dim response As System.Net.FtpWebResponse
                Dim responseStream As System.IO.Stream
                Dim request As System.Net.FtpWebRequest
                ' The folder URL is the site followed by a slash and the article code; with sito
                ' "S" and code 15 it becomes "S/15".
                request = System.Net.WebRequest.Create(sito & "/" & rs("RcodArticolo"))
                request.Credentials = New System.Net.NetworkCredential(user, pass)
                request.Method = System.Net.WebRequestMethods.Ftp.RemoveDirectory
                response = request.GetResponse


                response = request.GetResponse

                '=====================================================================================================================================================================================================

                'Scrivo le righe nella tabella mysql
                responseStream = response.GetResponseStream
                responseStream.Close()
            Catch ex As Exception
                Dim messag As String = "cartella non esistente"
            End Try

            '
            MySqlComando = New MySql.Data.MySqlClient.MySqlCommand("delete from articoli where Codarticolo=" & rs("rcodarticolo"), sqlConn)
            MySqlComando.ExecuteNonQuery()
        End While
        rs.Close()


        ' ArticoliCancellati is emptied once every row has been handled, whether or not its
        ' folder could be removed.
        strsql = "DELETE FROM ArticoliCancellati"
        Dim mycomm As New OleDbCommand(strsql, myconnection)
        mycomm.ExecuteNonQuery()

        sqlConn.Close()

    End Sub
    ''' <summary>
    ''' An empty _strsql falls back to every row of ImmaginiArticoli; any other text is run as
    ''' given, so a caller can pass its own SELECT.
    ''' </summary>
    Public Function Get_DtArticoli(Optional ByVal _strsql As String = "") As DataTable

        Dim myOleDbDA As OleDb.OleDbDataAdapter
        Dim myDTArticoli As New DataTable


        If _strsql <> "" Then
            strsql = _strsql
        Else
            strsql = "SELECT * FRom ImmaginiArticoli "
        End If


        myOleDbDA = New OleDbDataAdapter(strsql, myconnection)

        myOleDbDA.Fill(myDTArticoli)

        Return myDTArticoli

    End Function
    Public Sub UploadImmaginiArticoli(ByVal sito As String, ByVal user As String, ByVal pass As String, ByVal UltimoUpload As String)

        Dim immaginemini As String
        Dim immaginemaxi As String
        Dim search As String
        Dim cmd As OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader


        ' With no previous upload the date is set early enough that every dated row counts as new.
        If UltimoUpload = "" Then
            UltimoUpload = "2000-01-01"

        End If


        ' Rows whose DataInserimento is Null are picked up on every run, because they can never be
        ' compared with the last upload date.
        search = " SELECT * from ImmaginiArticoli where DataInserimento>cdate('" & Replace(UltimoUpload, "'", "''") & "') or DataInserimento Is Null "

        cmd = New OleDbCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = search
        cmd.Connection = myconnection
        dr = cmd.ExecuteReader

        While dr.Read


            Try


                Dim response As System.Net.FtpWebResponse

                Dim responseStream As System.IO.Stream


                Dim request As System.Net.FtpWebRequest
                ' The remote folder is ImgArt, then the FTPguid loaded by
                ' CLS_Impostazioni.ImpostaUsrPasOst, then the article code; a failure such as the
                ' folder already existing is swallowed so the uploads below still run.
                request = System.Net.WebRequest.Create(sito & "/ImgArt/" & FTPguid & "/" & dr("RcodArticolo"))

                request.Credentials = New System.Net.NetworkCredential(user, pass)


                request.Method = System.Net.WebRequestMethods.Ftp.MakeDirectory

                response = request.GetResponse

                responseStream = response.GetResponseStream

                responseStream.Close()

            Catch ex As Exception
                Dim strerror As String = "cartella gia' esistente"
            End Try
            ' The local files live under the application folder as ImgArt\code\file name, so the
            ' mini and maxi images of an article share one folder.
            immaginemini = My.Application.Info.DirectoryPath & "\ImgArt\" & dr("RcodArticolo") & "\" & dr("ImmagineMini") & ""
            immaginemaxi = My.Application.Info.DirectoryPath & "\ImgArt\" & dr("RcodArticolo") & "\" & dr("immagineMaxi") & ""
            'Upload del file
            UploadFile(sito & "\ImgArt\" & FTPguid & "\" & dr("RcodArticolo"), user, pass, immaginemini, dr("RcodArticolo"))

            UploadFile(sito & "\ImgArt\" & FTPguid & "\" & dr("RcodArticolo"), user, pass, immaginemaxi, dr("RcodArticolo"))
        End While
        dr.Close()

    End Sub

    ''' <summary>
    ''' First clears ImmagineLista on every image of the article, then sets the chosen image to
    ''' stato, so at most one image per article stays flagged. For article 7 with images 1, 2 and 3,
    ''' a call with (7, 2, True) leaves only image 2 True; with stato False all three end up False.
    ''' </summary>
    Public Sub ImpostaImmagineLista(ByVal RcodArticolo As Integer, ByVal codImmagineArticolo As Long, ByVal stato As Boolean)
        strsql = "update ImmaginiArticoli SET  ImmagineLista=False where RcodArticolo=" & RcodArticolo
        Dim mycomm As New OleDbCommand(strsql, myconnection)
        mycomm.ExecuteNonQuery()

        'FORZO IL METODO DELLA LOGICA DI GESTIONE
        strsql = "update ImmaginiArticoli SET  ImmagineLista=" & stato & " where codImmagineArticolo=" & codImmagineArticolo
        Dim mycomm2 As New OleDbCommand(strsql, myconnection)
        mycomm2.ExecuteNonQuery()
    End Sub
    '==================================================================================
    Public Sub Modifica(ByVal CodImmagineArticolo As Long)


        strsql = "update ImmaginiArticoli SET "
        If ImmagineMini <> "" Then
            ' The doubled quotes are stored back into the field, so after the call ImmagineMini
            ' holds the escaped text.
            ImmagineMini = Replace(ImmagineMini, "'", "''")

            strsql = strsql & "ImmagineMini" & "='" & ImmagineMini & "'"

        Else
            strsql = strsql & "ImmagineMini=Null"

        End If
        If immagineMaxi <> "" Then
            immagineMaxi = Replace(immagineMaxi, "'", "''")

            strsql = strsql & "," & "immagineMaxi" & "='" & immagineMaxi & "'"
        Else
            strsql = strsql & ",immagineMaxi=Null"
        End If

        If DataInserimento <> "" Then

            strsql = strsql & "," & "DataInserimento" & "=cdate('" & Replace(DataInserimento, "'", "''") & "')"
        Else
            strsql = strsql & ",DataInserimento=Null"
        End If


        strsql = strsql & " where CodImmagineArticolo = " & CodImmagineArticolo
        Dim mycomm As New OleDbCommand(strsql, myconnection)
        mycomm.ExecuteNonQuery()
    End Sub
    '=================================================================================
    Public Sub InserisciImmagine()

        Dim Stringa1 As String ''''''''nomi campi
        Dim Stringa2 As String ''''''''valori dei campi
        Stringa1 = ""
        Stringa1 = Stringa1 & "RcodArticolo"
        Stringa2 = ""
        Stringa2 = Stringa2 & "' " & RcodArticolo & "'"

        If ImmagineMini <> "" Then
            ImmagineMini = Replace(ImmagineMini, "'", "''")
            Stringa1 = Stringa1 & "," & "ImmagineMini"
            Stringa2 = Stringa2 & "," & "'" & ImmagineMini & "'"
        End If
        If immagineMaxi <> "" Then
            immagineMaxi = Replace(immagineMaxi, "'", "''")
            Stringa1 = Stringa1 & "," & "immagineMaxi"
            Stringa2 = Stringa2 & "," & "'" & immagineMaxi & "'"
        End If
        If DataInserimento <> "" Then
            Stringa1 = Stringa1 & "," & "DataInserimento"
            Stringa2 = Stringa2 & "," & "cdate('" & Replace(DataInserimento, "'", "''") & "')"
        End If

        strsql = "insert into ImmaginiArticoli (" & Stringa1 & ")values(" & Stringa2 & ")"
        Dim mycomm As New OleDbCommand(strsql, myconnection)
        mycomm.ExecuteNonQuery()

    End Sub
    '=================================================================================
    Public Sub CaricaListaImmaginiArticolo(ByVal lst As ListView, Optional ByVal COdArticolo As Long = 0)

        lst.Items.Clear()
        ' The 1 = 1 condition lets the optional filter be appended with "and"; a code of 0 lists
        ' the images of all articles.
        strsql = "  SELECT ImmaginiArticoli.* FROM ImmaginiArticoli  where 1 = 1 "

        If COdArticolo <> 0 Then
            strsql = strsql & " and rcodarticolo =" & COdArticolo
        End If

        Dim CMD As New OleDbCommand
        Dim rs As OleDbDataReader

        CMD.CommandType = CommandType.Text
        CMD.CommandText = strsql
        CMD.Connection = myconnection
        rs = CMD.ExecuteReader
        Dim item As ListViewItem
        Dim sbItem As ListViewItem.ListViewSubItem
        Do While rs.Read
            With rs
                ' The item text is the image code, followed by the maxi and then the mini file
                ' name as subitems; the ListView columns must follow this order.
                item = lst.Items.Add(rs.Item("CodImmagineArticolo"))


                sbItem = item.SubItems.Add(IIf(IsDBNull(rs("immagineMaxi")), "", rs("immagineMaxi")))
                sbItem = item.SubItems.Add(IIf(IsDBNull(rs("ImmagineMini")), "", rs("ImmagineMini")))
                ' The checkbox shows the ImmagineLista flag that ImpostaImmagineLista keeps unique
                ' per article.
                item.Checked = rs("ImmagineLista")

            End With
        Loop
        rs.Close()
    End Sub
    '======================================================
    Public Sub CancellaImmagine(ByVal CodImmagineArticolo As Long)

        ' Only the database row is deleted; local and FTP files are left as they are.
        strsql = "Delete from ImmaginiArticoli where CodImmagineArticolo = " & CodImmagineArticolo
        Dim mycomm As New OleDbCommand(strsql, myconnection)
        mycomm.ExecuteNonQuery()

    End Sub
    'Inserisco un costruttore che apre la connessione


    Public Sub New()
        ' This connection is opened here and stays open until ChiudiConnessione is called.
        myconnection = New OleDb.OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        myconnection.Open()
    End Sub

    ''' <summary>
    ''' Takes the caller's connection as it is, so it must already be open before any query method
    ''' runs.
    ''' </summary>
    Public Sub New(ByVal conn As OleDb.OleDbConnection)
        myconnection = conn
    End Sub

    ''' <summary>
    ''' When the connection came from the caller, this closes it for the caller too.
    ''' </summary>
    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub

End Class
