Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Public Class FRM_Aggiornamenti

    ''' <summary>
    ''' Reads the website database of the local servers row, then the update record found there.
    ''' </summary>
    Private Sub FRM_Aggiornamenti_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Conn As New OleDbConnection(strConn)
        Dim Server As OleDbDataReader
        Dim ConnMysql As New MySqlConnection
        Dim Aggiornamento As New CLS_Aggiornamento(ConnMysql)
        Try
            Conn.Open()
            Server = New OleDbCommand("select * from servers", Conn).ExecuteReader()
            Server.Read()
            ConnMysql.ConnectionString = "Database=" & Server("db") & ";Uid=" & Server("usr") & ";PWD=" & Server("pas") & ";PORT=3306;Server=" & Server("ost") & ";"
            Server.Close()
            Conn.Close()
            ConnMysql.Open()
            Aggiornamento.Cerca()
            ConnMysql.Close()
            With Aggiornamento
                If .dtb = "" Then
                    LBL_Aggiornamento.Text = "Nessun aggiornamento disponibile"
                Else
                    LBL_Aggiornamento.Text = "Database: " & .dtb & vbCrLf & "Utente: " & .usr & vbCrLf & "Host: " & .ost & vbCrLf & "Sito: " & .SitoInternet
                End If
            End With
        Catch ex As Exception
            LBL_Aggiornamento.Text = ex.Message
        End Try
    End Sub
End Class
