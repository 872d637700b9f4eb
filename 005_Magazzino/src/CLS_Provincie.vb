' Loads the code and province of every row in the citta table into a ListView. It uses one OleDb
' connection that the constructor opens unless Connetti is False, and that ChiudiConnessione
' closes.
Imports System.Data.OleDb

Public Class CLS_Provincie
    Dim myconnection As OleDbConnection




    ''' <summary>
    ''' Items are cleared here, so a second call replaces the existing rows.
    ''' </summary>
    Public Sub CaricaListaProvincie(ByVal lst As ListView, ByVal FRM As Form)


        lst.View = View.Details
        lst.Columns.Clear()
        lst.Items.Clear()
        FRM.Text = "Lista Provincie"


        ' The zero-width first column keeps codcitta as each item's text without showing it; PROV
        ' fills the only visible column.
        lst.Columns.Add("Codcitta", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Provincia", 100, HorizontalAlignment.Left)

        Dim cmd As OleDbCommand = New OleDbCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "select codcitta,PROV from citta"
        cmd.Connection = myconnection
        Dim dlista As OleDbDataReader = cmd.ExecuteReader()

        While dlista.Read()
            Dim i As ListViewItem = lst.Items.Add(dlista("codcitta") & "")
            Dim ii As ListViewItem.ListViewSubItem = i.SubItems.Add(dlista("PROV") & "")
        End While

        ' chiudo datareader
        dlista.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
        End If


    End Sub

    ''' <summary>
    ''' Passing False leaves the connection closed, so it must be opened before CaricaListaProvincie
    ''' runs.
    ''' </summary>
    Public Sub New(Optional ByVal Connetti As Boolean = True)
        myconnection = New OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        If Connetti = True Then myconnection.Open()

    End Sub
    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub
End Class
