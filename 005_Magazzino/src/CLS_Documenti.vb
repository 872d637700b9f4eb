''' <summary>
''' Lists and looks up document types stored in the Tipo_Documento table, using one OleDb connection
''' held by each instance. The constructor builds that connection from strConn and opens it unless
''' Connetti is False, and every query method runs its command on it as it stands, so it must be
''' open when they are called. Each method opens a data reader and closes it before returning.
''' ChiudiConnessione closes the connection when the caller is done with the instance.
''' </summary>
Public Class CLS_Documenti
    ''' <summary>
    ''' Connection created in the constructor and shared by every command of this instance.
    ''' </summary>
    Dim myconnection As OleDb.OleDbConnection
    Public Sub CaricaListaDocumenti(ByVal lst As ListView, ByVal FRM As Form)
        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = My.Resources._CLS_Documenti.ListaDocumenti
        ' Width 0 hides the code column, so the code travels with each item without being shown.
        lst.Columns.Add(My.Resources._CLS_Documenti.Codice, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Documenti.Descrizione, 350, HorizontalAlignment.Left)


        Dim RS As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim it As ListViewItem
        Dim sit As ListViewItem.ListViewSubItem

        cmd = New OleDb.OleDbCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "select * from Tipo_Documento"
        cmd.Connection = myconnection
        ' The reader is closed after the loop so the connection is free for the next command.
        RS = cmd.ExecuteReader()

        While RS.Read()

            ' The item text holds the code and the description becomes its first subitem;
            ' appending "" turns a DBNull description into an empty string.
            it = lst.Items.Add(RS("Cod_Documento"))
            sit = it.SubItems.Add(RS("Descrizione") & "")


        End While

        RS.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
        Else
        End If

    End Sub
    Public Function VerificaDocumento(ByVal Documento As String) As Boolean
        Dim RS As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand

        cmd = New OleDb.OleDbCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "select descrizione from Tipo_Documento where descrizione = ? "
        ' Exact match on the description; appending "" turns a Nothing argument into an empty
        ' string.
        cmd.Parameters.AddWithValue("?", Documento & "")
        cmd.Connection = myconnection
        RS = cmd.ExecuteReader()
        RS.Read()
        ' HasRows tells whether the query returned any row, whatever Read returned.
        If RS.HasRows = False Then
            VerificaDocumento = False
        Else
            VerificaDocumento = True
        End If

        RS.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
        Else
        End If

    End Function
    Public Function RestituisciDocumento(ByVal documento As String) As String
        Dim RS As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand

        cmd = New OleDb.OleDbCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "select descrizione from Tipo_Documento where descrizione like ? "
        ' The percent signs make this a substring search, so "att" matches "Fattura"; only the
        ' first row read is returned.
        cmd.Parameters.AddWithValue("?", "%" & documento & "%")
        cmd.Connection = myconnection
        RS = cmd.ExecuteReader()
        RS.Read()
        ' With no match the return value is never assigned, so the function returns Nothing.
        If RS.HasRows = True Then
            RestituisciDocumento = RS("descrizione") & ""
        End If

        RS.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
        Else
        End If

    End Function
    Sub New(Optional ByVal Connetti As Boolean = True)
        myconnection = New OleDb.OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        If Connetti = True Then
            myconnection.Open()
        End If
    End Sub
    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub
End Class
