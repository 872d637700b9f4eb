''' <summary>
''' Reads and writes the settings kept in the servers table over an OleDb connection. The
''' constructor opens that connection from strConn and it stays open until ChiudiConnessione, so
''' every other call must come between the two. CercaImpostazione copies the first row into the
''' public fields, and Inserisci adds a row from nine of those fields passed as parameters. Modifica
''' and ModificaUltimoUpload rewrite columns as quoted literals with no WHERE clause, so they change
''' every row of servers. RestituisciCartellaImmagini reads cartellaImmagini from the table rather
''' than from the field, so it returns the stored value even if the field was changed and not saved.
''' </summary>
Public Class CLS_ImpostazioniServer
    Private Conn As OleDb.OleDbConnection
    Public DB As String
    Public OST As String
    Public USR As String
    Public pas As String
    Public SitoInternet As String
    Public cartellaImmagini As String
    Public FTPost As String
    Public FTPuser As String
    Public FTPpass As String
    Public UltimoUpload As String

    Public Sub ModificaUltimoUpload(ByVal UltimoUpload As String)
        Dim cmd As OleDb.OleDbCommand
        Dim strSql As String
        ' Single quotes are doubled so the value stays inside the SQL literal: 12'30 is written as
        ' '12''30'.
        strSql = "update servers set UltimoUpload='" & Replace(UltimoUpload, "'", "''") & "' "

        cmd = New OleDb.OleDbCommand(strSql, Conn)
        cmd.ExecuteNonQuery()
    End Sub


    Public Function RestituisciCartellaImmagini() As String
        Dim cmd As OleDb.OleDbCommand
        Dim strSql As String

        strSql = "SELECT cartellaImmagini from servers "
        cmd = New OleDb.OleDbCommand(strSql, Conn)
        ' ExecuteScalar yields the first column of the first row, or Nothing when servers has no
        ' rows.
        RestituisciCartellaImmagini = cmd.ExecuteScalar()
    End Function
    Public Sub Inserisci()
        Dim cmd As OleDb.OleDbCommand
        ' OleDb binds these placeholders by position, not by name, so the Add calls below must
        ' keep the column order of the VALUES list; UltimoUpload is not written here.
        strsql = "Insert INTO servers(OST,pas,SitoInternet,USR,DB,cartellaImmagini,FTPost,FTPuser,FTPpass)  values(@OST,@pas,@SitoInternet,@USR,@DB,@cartellaImmagini,@FTPost,@FTPuser,@FTPpass)"
        cmd = New OleDb.OleDbCommand(strsql, Conn)

        cmd.Parameters.Add("@OST", OleDb.OleDbType.VarChar).Value = OST
        cmd.Parameters.Add("@pas", OleDb.OleDbType.VarChar).Value = pas
        cmd.Parameters.Add("@SitoInternet", OleDb.OleDbType.VarChar).Value = SitoInternet
        cmd.Parameters.Add("@USR", OleDb.OleDbType.VarChar).Value = USR
        cmd.Parameters.Add("@DB", OleDb.OleDbType.VarChar).Value = DB
        cmd.Parameters.Add("@cartellaImmagini", OleDb.OleDbType.VarChar).Value = cartellaImmagini
        cmd.Parameters.Add("@FTPost", OleDb.OleDbType.VarChar).Value = FTPost
        cmd.Parameters.Add("@FTPuser", OleDb.OleDbType.VarChar).Value = FTPuser
        cmd.Parameters.Add("@FTPpass", OleDb.OleDbType.VarChar).Value = FTPpass

        cmd.ExecuteNonQuery()
    End Sub
    Public Function Modifica() As String
        Dim cmd As OleDb.OleDbCommand
        Dim strSql As String
        Dim str As String
        Dim strUp As String
        ' Returns an empty string on success or the database error message on failure, so callers
        ' test the result instead of catching an exception.
        Modifica = ""
        str = ""
        str = str & "OST='" & Replace(OST, "'", "''") & "',"
        str = str & "pas='" & Replace(pas, "'", "''") & "',"
        str = str & "SitoInternet='" & Replace(SitoInternet, "'", "''") & "',"
        str = str & "USR='" & Replace(USR, "'", "''") & "',"
        str = str & "DB='" & Replace(DB, "'", "''") & "',"
        str = str & "cartellaImmagini='" & Replace(cartellaImmagini, "'", "''") & "',"
        str = str & "FTPost='" & Replace(FTPost, "'", "''") & "',"
        str = str & "FTPuser='" & Replace(FTPuser, "'", "''") & "',"
        str = str & "FTPpass='" & Replace(FTPpass, "'", "''") & "',"

        ' Drops the comma left after the last assignment, so ...FTPpass='x', becomes
        ' ...FTPpass='x'.
        str = Mid(str, 1, Len(str) - 1)
        strUp = "update servers set " & str & " "

        cmd = New OleDb.OleDbCommand(strUp, Conn)
        Try
            cmd.ExecuteNonQuery()
            Modifica = ""
        Catch ex As Exception
            Modifica = ex.Message
        End Try

    End Function
    Public Sub CercaImpostazione()
        Dim cmd As New OleDb.OleDbCommand()
        Dim rs As OleDb.OleDbDataReader

        Dim strSql As String = " SELECT * from servers "
        cmd.CommandType = CommandType.Text

        cmd.CommandText = strSql
        cmd.Connection = Conn

        rs = cmd.ExecuteReader()
        ' Only the first row is read, and with no rows the fields keep the values they already
        ' held; the & "" turns database nulls into empty strings.
        If rs.HasRows Then

            rs.Read()
            OST = rs("OST") & ""
            pas = rs("pas") & ""
            SitoInternet = rs("SitoInternet") & ""
            USR = rs("USR") & ""
            DB = rs("DB") & ""
            cartellaImmagini = rs("cartellaImmagini") & ""
            FTPost = rs("FTPost") & ""
            FTPuser = rs("FTPuser") & ""
            FTPpass = rs("FTPpass") & ""
            UltimoUpload = rs("UltimoUpload") & ""

        End If
        rs.Close()
    End Sub
    Public Sub New()
        Conn = New OleDb.OleDbConnection()
        Conn.ConnectionString = strConn
        Conn.Open()
    End Sub
    Public Sub ChiudiConnessione()
        Conn.Close()
    End Sub

End Class
