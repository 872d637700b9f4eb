''' <summary>
''' Keeps customer credit records in the crediti table, each row tied to a customer by RcodCliente,
''' which joins to Anagrafiche.CodAnagrafica. The methods check whether a customer has credits,
''' insert and update rows, fill a ListView, compute the outstanding balance and write a value into
''' RicercaCliente. Every method runs on the instance's own OleDb connection, which the constructor
''' builds from strConn and opens unless Connetti is False. Insert and update pass the date as a
''' parameter converted by cdate in the query, while the other values are written into the SQL text.
''' </summary>
Public Class CLS_Crediti
    ''' <summary>
    ''' Connection created in the constructor and used by every command of this instance.
    ''' </summary>
    Dim myconnection As OleDb.OleDbConnection

    Public Function VerificaEsistenzaCredito(ByVal CodCLiente) As Boolean
        Dim cmd As OleDb.OleDbCommand
        Dim RS As OleDb.OleDbDataReader

        cmd = New OleDb.OleDbCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "select * from crediti where rcodcliente = ? "
        cmd.Parameters.AddWithValue("?", CodCLiente)

        cmd.Connection = myconnection
        RS = cmd.ExecuteReader()
        RS.Read()
        ' True as soon as at least one crediti row exists for the customer.
        If RS.HasRows = True Then
            VerificaEsistenzaCredito = True
        Else
            VerificaEsistenzaCredito = False
        End If
        RS.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_crediti.verificacredito", Err.Description)
        Else
        End If

    End Function

    Public Sub InserisciCredito(ByVal rcodCliente As Long, ByVal debito As Double, ByVal Datacredito As String, ByVal pagato As Double)
        Dim myCommand As OleDb.OleDbCommand
        ' Debito and pagato are written quoted in the SQL text, while the date string is bound to
        ' the only placeholder and converted by cdate.
        strsql = "insert into crediti (RcodCliente,debito,datacredito,pagato)values(" & rcodCliente & ",  '" & debito & "' , cdate(?) , '" & pagato & "' )"
        myCommand = New OleDb.OleDbCommand(strsql, myconnection)
        myCommand.Parameters.AddWithValue("?", Datacredito & "")
        myCommand.ExecuteNonQuery()
    End Sub
    Public Sub ModificaCredito(ByVal rcodCliente As Long, ByVal debito As Double, ByVal dataCredito As String, ByVal pagato As Double)
        Dim myCommand As OleDb.OleDbCommand
        ' The WHERE clause filters only on the customer, so every crediti row of that customer
        ' receives the same debito, date and pagato.
        strsql = "update crediti set debito ='" & debito & "' , datacredito = cdate(?) , pagato = '" & pagato & "'  where rcodCliente = " & rcodCliente
        myCommand = New OleDb.OleDbCommand(strsql, myconnection)
        myCommand.Parameters.AddWithValue("?", dataCredito & "")
        myCommand.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' An rcodCliente of 0 lists the credits of all customers; any other value adds a filter on
    ''' that customer.
    ''' </summary>
    Public Sub CaricaListaCrediti(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal rcodCliente As Long = 0)
        Dim RS As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand
        Dim it As ListViewItem
        Dim sit As ListViewItem.ListViewSubItem
        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = My.Resources._CLS_Crediti.ListaCreditiAnagrafiche
        ' Width 0 hides the customer code column while keeping the code as the item text.
        lst.Columns.Add(My.Resources._CLS_Crediti.CodiceCliente, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Crediti.Nominativo, 150, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Crediti.AggiuntaDebito, 150, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Crediti.Data, 100, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Crediti.Pagato, 100, HorizontalAlignment.Left)
        ' The inner join leaves out any credit whose RcodCliente has no matching Anagrafiche row.
        strsql = "SELECT Crediti.RcodCliente, Crediti.Debito, Crediti.DataCredito, Anagrafiche.Nominativo,  pagato " & _
                 "FROM Crediti INNER JOIN Anagrafiche ON Crediti.RcodCliente = anagrafiche.CodAnagrafica "
        If rcodCliente <> 0 Then
            strsql &= " where rcodcliente = " & rcodCliente
        End If
        cmd = New OleDb.OleDbCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        cmd.Connection = myconnection
        RS = cmd.ExecuteReader()

        While RS.Read()

            ' The item text is the customer code and the subitems follow the column order: name,
            ' debt, date, paid.
            it = lst.Items.Add(RS("rcodcliente"))
            sit = it.SubItems.Add(RS("Nominativo") & "")
            sit = it.SubItems.Add(RS("Debito") & "")
            sit = it.SubItems.Add(RS("DataCredito") & "")
            sit = it.SubItems.Add(RS("Pagato") & "")

        End While

        RS.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)
        Else
        End If

    End Sub

    Public Function RestituisciDebitoAttuale(ByVal codCliente As Long) As Double
        ' The balance is the total debt minus the total paid over all the customer's rows; rows
        ' with debito 100 and 50 and pagato 30 and 0 give 120.
        strsql = " select sum(debito) - sum(pagato) as somma from crediti where rcodcliente = " & codCliente
        Dim RS As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand

        cmd = New OleDb.OleDbCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        cmd.Connection = myconnection
        RS = cmd.ExecuteReader()
        RS.Read()
        ' An aggregate without GROUP BY returns one row even for a customer with no credits, and
        ' its null sum becomes 0 here.
        If RS.HasRows = True Then
            RestituisciDebitoAttuale = IIf(IsDBNull(RS("somma")), 0, RS("SOMMA"))
        Else
            RestituisciDebitoAttuale = 0
        End If

        RS.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)
        Else
        End If

    End Function

    Public Sub ImpostaParametroRicerca(ByVal codCLiente As Long)
        ' Only the row with the smallest CodCredito gets the value; when crediti is empty nothing
        ' is updated.
        strsql = "Update Crediti set RicercaCliente =" & codCLiente & " where  crediti.CodCredito =(select  min(CodCredito) from crediti)"
        Dim myCommand As OleDb.OleDbCommand
        myCommand = New OleDb.OleDbCommand(strsql, myconnection)
        myCommand.ExecuteNonQuery()
 End Sub
    ''' <summary>
    ''' Connetti False leaves the connection closed, so the query methods need it opened before use.
    ''' </summary>
    Sub New(Optional ByVal Connetti As Boolean = True)
        myconnection = New OleDb.OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        If Connetti = True Then
            myconnection.Open()
        End If
    End Sub
    Public Sub ChiudiCOnnessione()
        myconnection.Close()
    End Sub
End Class
