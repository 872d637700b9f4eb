' Produces a MySQL-style connection string from server settings stored in the servers table.
' ConnMysql loads those settings the first time it is called, while dtb is still empty. The values
' then live in dtb, usr, pas and ost for later calls.
Imports System.Data.OleDb

Public Class CLS_Connessioni
    Dim Conn As New OleDbConnection

    Function ConnMysql() As String
        If dtb = "" Then
            Call ImpostaUsrPasOst()
        End If
        ' The port is fixed at 3306. Example: db1, u, p and h give
        ' "Database=db1;Uid=u;PWD=p;PORT=3306;Server=h;".
        ConnMysql = "Database=" & dtb & ";Uid=" & usr & ";PWD=" & pas & ";PORT=3306;Server=" & ost & ";"


    End Function

    Sub ImpostaUsrPasOst()
        Dim objdatareader As OleDbDataReader
        Dim objcommand As OleDbCommand
        Dim sql As String

        Conn.ConnectionString = strConn
        Conn.Open()

        objcommand = New OleDbCommand
        sql = "select * from servers"
        objcommand.CommandType = CommandType.Text

        objcommand.CommandText = sql
        objcommand.Connection = Conn

        objdatareader = objcommand.ExecuteReader()
        ' Only the first row is used. If the table is empty, dtb stays empty, so the next
        ' ConnMysql call queries again.
        objdatareader.Read()
        If objdatareader.HasRows Then
            dtb = objdatareader.Item("db") & ""
            ost = objdatareader.Item("ost") & ""
            usr = objdatareader.Item("usr") & ""
            pas = objdatareader.Item("pas") & ""
            SitoInternet = objdatareader.Item("SitoInternet") & ""
            FTPguid = objdatareader.Item("Guid") & ""

        End If
        objdatareader.Close()
        Conn.Close()

    End Sub


End Class
