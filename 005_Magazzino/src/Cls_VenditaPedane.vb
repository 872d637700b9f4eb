' Records and reads pallet sales in the TestataVendita_Pedane table over one OleDb connection,
' which the constructor creates. The public fields act as a single record buffer: CercaVendita
' fills them from a stored sale, and InserisciVendita or Modifica write them back, so callers set
' or load them before saving. Other methods fill a ListView with sale rows or totals, or return
' single aggregates such as the sale count, the highest sale code and summed quantities. Each
' query method opens a data reader on the shared connection and closes it before returning, and
' chiudiconnessione closes the connection when the caller is done.
Imports System.Data.OleDb
Public Class Cls_VenditaPedane
 
    ''' <summary>
    ''' Record buffer shared by CercaVendita, InserisciVendita and Modifica; a zero or empty value
    ''' means the column is left out on insert and set to Null on update.
    ''' </summary>
    Public RcodPedana As Long
    Public RcodTrasportatore As Long
    Public QuantitaData As Double
    Public QuantitaRicevuta As Double
    Public Prezzo As Double
    Public NoteVendita As String
    ''' <summary>
    ''' The date is kept as text and converted by the database through cdate when saved.
    ''' </summary>
    Public Data As String
    ''' <summary>
    ''' Trasportatore and Pedana are display names filled only by CercaVendita; neither is written
    ''' back by InserisciVendita or Modifica.
    ''' </summary>
    Public Trasportatore As String
    Public Pedana As String
    ''' <summary>
    ''' Created, and optionally opened, in the constructor; every command here runs on it, so it
    ''' must be open.
    ''' </summary>
    Private myconnection As OleDbConnection

    Public Function RestituisciTOTPedaneRIcevuteCliente(ByVal RcodTrasportatore As Long) As Long
        ' Sums the received quantity over every sale of the carrier; HAVING keeps only that
        ' carrier's group, so at most one row comes back.
        strsql = "SELECT Sum(TestataVendita_Pedane.QuantitaRicevuta) AS SommaDiQuantitaRicevuta   " & _
  "FROM(TestataVendita_Pedane)  " & _
  "GROUP BY TestataVendita_Pedane.RCodTrasportatore " & _
  "HAVING (((TestataVendita_Pedane.RCodTrasportatore)=" & RcodTrasportatore & "))"
        Dim mycmd As New OleDbCommand
        mycmd.CommandType = CommandType.Text
        mycmd.CommandText = strsql
        mycmd.Connection = myconnection
        Dim MyReader As OleDbDataReader = mycmd.ExecuteReader
        ' With no matching sales the read finds no row and the result is 1; a Null sum also gives
        ' 1, and a fractional sum is converted to Long on assignment.
        MyReader.Read()
        If MyReader.HasRows Then
            RestituisciTOTPedaneRIcevuteCliente = IIf(IsDBNull(MyReader.Item("SommaDiQuantitaRicevuta")), 1, MyReader.Item("SommaDiQuantitaRicevuta"))

        Else
            RestituisciTOTPedaneRIcevuteCliente = 1
        End If
        MyReader.Close()
        ' If the Err object holds an error code, it is raised again under this method's source
        ' label.
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_stampe.RestituisciTOTPedaneRIcevuteCliente", Err.Description)

        Else
        End If

    End Function

    Public Function RestituisciTOTPedaneDateCliente(ByVal RcodTrasportatore As Long) As Long
        ' Same query shape as the received total but sums QuantitaData; 1 is returned for a
        ' carrier with no sales or a Null sum.
        strsql = "SELECT  Sum(TestataVendita_Pedane.QuantitaData) AS SommaDiQuantitaData   " & _
  "FROM(TestataVendita_Pedane)  " & _
  "GROUP BY TestataVendita_Pedane.RCodTrasportatore " & _
  "HAVING (((TestataVendita_Pedane.RCodTrasportatore)=" & RcodTrasportatore & "))"
        Dim mycmd As New OleDbCommand
        mycmd.CommandType = CommandType.Text
        mycmd.CommandText = strsql
        mycmd.Connection = myconnection
        Dim MyReader As OleDbDataReader = mycmd.ExecuteReader
        MyReader.Read()
        If MyReader.HasRows Then
            RestituisciTOTPedaneDateCliente = IIf(IsDBNull(MyReader.Item("SommaDiQuantitaData")), 1, MyReader.Item("SommaDiQuantitaData"))

        Else
            RestituisciTOTPedaneDateCliente = 1
        End If
        MyReader.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_stampe.RestituisciTOTPedaneDateCliente", Err.Description)

        Else
        End If

    End Function

    ''' <summary>
    ''' Fills the list with quantity sums joined to the carrier name and pallet description,
    ''' optionally restricted to one carrier.
    ''' </summary>
    Public Sub CaricaListaSaldoTrasportatore(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal rcodTrasportatore As Long = 0)

        lst.View = View.Details
        lst.Items.Clear()
        lst.Columns.Clear()
        FRM.Text = "Lista Pedane"
        ' Zero width hides the first column, whose text is the sale code that identifies each row.
        lst.Columns.Add("Codice", 0, HorizontalAlignment.Left)
        lst.Columns.Add("somma Q.ta Ricevuta", 120, HorizontalAlignment.Left)
        lst.Columns.Add("somma Qu.ta Data", 120, HorizontalAlignment.Left)
        lst.Columns.Add("Trasportatore", 120, HorizontalAlignment.Left)
        lst.Columns.Add("Pedana", 120, HorizontalAlignment.Left)
        Dim ItmX As ListViewItem
        Dim Item As ListViewItem.ListViewSubItem
        ' Grouping also by codVendita makes each sale its own row, so the sums are per sale; for
        ' example, two sales of one carrier on the same pallet give two rows, not one combined
        ' total.
        Dim sqlSaldi As String = "SELECT RcodTrasportatore,Sum(TestataVendita_Pedane.QuantitaData) AS SommaDiQuantitaData, " & _
        " Sum(TestataVendita_Pedane.QuantitaRicevuta)  AS SommaDiQuantitaRicevuta, Pedane.Descrizione, Anagrafiche.Nominativo, TestataVendita_Pedane.codVendita FROM (Anagrafiche INNER JOIN " & _
        " TestataVendita_Pedane ON Anagrafiche.CodAnagrafica = TestataVendita_Pedane.RCodTrasportatore) INNER JOIN " & _
        " Pedane ON TestataVendita_Pedane.RcodPedana = Pedane.CodPedana GROUP BY Pedane.Descrizione,RcodTrasportatore, " & _
        " Anagrafiche.Nominativo, TestataVendita_Pedane.codVendita  "
        ' The filter is appended after GROUP BY, so it must be a HAVING clause; 0 means all
        ' carriers.
        If rcodTrasportatore <> 0 Then
            sqlSaldi += " HAVING RcodTrasportatore =" & rcodTrasportatore
        End If

        Dim mycmd As New OleDbCommand
        mycmd.CommandType = CommandType.Text
        mycmd.CommandText = sqlSaldi
        mycmd.Connection = myconnection
        Dim MyReader As OleDbDataReader = mycmd.ExecuteReader
        While MyReader.Read = True
            ItmX = lst.Items.Add(MyReader.Item("codVendita"))
            ' Null quantities are shown as 0, and & "" turns Null names into empty text.
            Item = ItmX.SubItems.Add(IIf(IsDBNull(MyReader.Item("SommaDiQuantitaRicevuta")), 0, MyReader.Item("SommaDiQuantitaRicevuta")))
            Item = ItmX.SubItems.Add(IIf(IsDBNull(MyReader.Item("SommaDiQuantitaData")), 0, MyReader.Item("SommaDiQuantitaData")))
            Item = ItmX.SubItems.Add(MyReader.Item("Nominativo") & "")
            Item = ItmX.SubItems.Add(MyReader.Item("Descrizione") & "")

        End While
        MyReader.Close()
        If Err.Number <> 0 Then

            Err.Raise(Err.Number, "cls_venditaPedane.CaricaListaSaldoTrasportatore", Err.Description)
        Else
        End If

    End Sub
    Public Sub CaricaListaVendita(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "", Optional ByVal RcodPedana As Long = 0, Optional ByVal RcodTrasportatore As Long = 0, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "")

        lst.View = View.Details
        lst.Items.Clear()
        lst.Columns.Clear()
        FRM.Text = "Lista Pedane"
        lst.Columns.Add("Codice", 0, HorizontalAlignment.Left)
        lst.Columns.Add("data", 90, HorizontalAlignment.Left)
        lst.Columns.Add("Q.ta Ricevuta", 120, HorizontalAlignment.Left)
        lst.Columns.Add("Qu.ta Data", 120, HorizontalAlignment.Left)
        lst.Columns.Add("Trasportatore", 120, HorizontalAlignment.Left)
        lst.Columns.Add("Pedana", 120, HorizontalAlignment.Left)
        Dim ItmX As ListViewItem
        Dim Item As ListViewItem.ListViewSubItem
        ' where 1 = 1 lets every optional filter below begin with and, whatever combination is
        ' chosen.
        Dim Query As String = "SELECT TestataVendita_Pedane.Data, TestataVendita_Pedane.codVendita, TestataVendita_Pedane.Prezzo, " & _
        " TestataVendita_Pedane.QuantitaRicevuta, TestataVendita_Pedane.QuantitaData, Anagrafiche.Nominativo, " & _
        " Pedane.Descrizione, Pedane.CodPedana FROM Pedane INNER JOIN (Anagrafiche INNER JOIN " & _
        " TestataVendita_Pedane ON Anagrafiche.CodAnagrafica = TestataVendita_Pedane.RCodTrasportatore) " & _
        " ON Pedane.CodPedana = TestataVendita_Pedane.RcodPedana where 1 = 1 "
        If RcodPedana <> 0 Then
            Query += " and RcodPedana = " & RcodPedana & ""
        End If

        If RcodTrasportatore <> 0 Then
            Query += " and RcodTrasportatore =" & RcodTrasportatore
        End If

        ' A missing bound is replaced by a far-away date so one between covers open ranges; with
        ' only DataFine given, DataInizio receives the far-past value and both placeholders still
        ' get values.
        If (DataInizio <> "" Or DataFine <> "") Then

            If DataInizio = "" Then DataInizio = "01/01/1000"
            If DataFine = "" Then DataFine = "31/12/3000"

            ' OleDb placeholders are positional, so the start date must be added before the end
            ' date.
            Query += " and data between cdate(?) and cdate(?)"


        End If

        Query += " ORDER  by data,rcodpedana"
        Dim mycmd As New OleDbCommand
        mycmd.CommandType = CommandType.Text
        mycmd.CommandText = Query
        mycmd.Connection = myconnection
        ' After the defaults above, DataInizio is non-empty exactly when either bound was given,
        ' so this condition matches the two placeholders in the query.
        If DataInizio <> "" Then
            mycmd.Parameters.AddWithValue("@DataInizio", DataInizio)
            mycmd.Parameters.AddWithValue("@DataFine", DataFine)
        End If
        Dim MyReader As OleDbDataReader = mycmd.ExecuteReader
        While MyReader.Read = True
            ItmX = lst.Items.Add(MyReader.Item("CodVendita"))
            Item = ItmX.SubItems.Add(MyReader.Item("Data") & "")
            Item = ItmX.SubItems.Add(IIf(IsDBNull(MyReader.Item("QuantitaRicevuta")), 0, MyReader.Item("QuantitaRicevuta")))
            Item = ItmX.SubItems.Add(IIf(IsDBNull(MyReader.Item("QuantitaData")), 0, MyReader.Item("QuantitaData")))
            Item = ItmX.SubItems.Add(MyReader.Item("Nominativo") & "")
            Item = ItmX.SubItems.Add(MyReader.Item("Descrizione") & "")

        End While
        MyReader.Close()
        If Err.Number <> 0 Then

            Err.Raise(Err.Number, "cls_documenti.caricalistapdane", Err.Description)
        Else
        End If

    End Sub
    ''' <summary>
    ''' Builds the column and value lists in step; only RcodTrasportatore is always written, other
    ''' fields only when non-zero or non-empty, so a zero quantity leaves that column to its table
    ''' default.
    ''' </summary>
    Public Sub InserisciVendita()
        Dim Campi = "RcodTrasportatore"
        Dim Values = "" & RcodTrasportatore & ""
        If Data <> "" Then
            Campi += ",data"
            ' The date goes through the single ? placeholder; the parameter below is added under
            ' the same condition, so placeholder and value stay paired.
            Values += ",cdate(?)"
        End If


        If Prezzo <> 0 Then
            Campi += ",Prezzo"
            ' Numbers are written as quoted text and left for the database to convert to the
            ' column type.
            Values += ",'" & Prezzo & "'"
        End If

        If RcodPedana <> 0 Then
            Campi += ",RcodPedana"
            Values += ",'" & RcodPedana & "'"
        End If
        If QuantitaData <> 0 Then
            Campi += ",QuantitaData"
            Values += ",'" & QuantitaData & "'"
        End If
        If QuantitaRicevuta <> 0 Then
            Campi += ",QuantitaRicevuta"
            Values += ",'" & QuantitaRicevuta & "'"
        End If
        If NoteVendita <> "" Then
            Campi += ",NoteVendita"
            Values += ",'" & Replace(NoteVendita, "'", "''") & "'"
        End If

        strsql = "insert into TestataVendita_Pedane (" & Campi & ")values(" & Values & ")"

        Dim mycmd As New OleDbCommand(strsql, myconnection)
        If Data <> "" Then mycmd.Parameters.AddWithValue("@Data", Data)
        mycmd.ExecuteNonQuery()

    End Sub


    ''' <summary>
    ''' Rewrites every column of the sale: a field left at zero or empty sets that column to Null,
    ''' so callers normally run CercaVendita first and change only the fields they need. For
    ''' example, with only Prezzo set, the carrier, pallet, quantities, note and date all become
    ''' Null.
    ''' </summary>
    Public Sub Modifica(ByVal codVendita As Long)
        Dim campo As String
        Dim StrUpdate = "update TestataVendita_Pedane SET "
        If RcodTrasportatore <> 0 Then
            campo = "RcodTrasportatore"
            StrUpdate += campo & "='" & RcodTrasportatore & "'"
        Else : StrUpdate += "RcodTrasportatore=Null"
        End If

        If QuantitaData <> 0 Then
            campo = "QuantitaData"
            StrUpdate += "," & campo & "='" & QuantitaData & "'"
        Else : StrUpdate += ",QuantitaData=Null"
        End If

        If QuantitaRicevuta <> 0 Then
            campo = "QuantitaRicevuta"
            StrUpdate += "," & campo & "='" & QuantitaRicevuta & "'"
        Else : StrUpdate += ",QuantitaRicevuta=Null"
        End If


        If Prezzo <> 0 Then
            campo = "Prezzo"
            StrUpdate += "," & campo & "='" & Prezzo & "'"
        Else : StrUpdate += ",Prezzo=Null"
        End If

        If RcodPedana <> 0 Then
            campo = "RcodPedana"
            StrUpdate += "," & campo & "=" & RcodPedana & ""
        Else : StrUpdate += ",RcodPedana=Null"
        End If

        If NoteVendita <> "" Then
            ' Doubling single quotes keeps the note inside its SQL literal.
            campo = "NoteVendita"
            StrUpdate += "," & campo & "='" & Replace(NoteVendita, "'", "''") & "'"
        Else
            StrUpdate += ",NoteVendita=Null"
        End If

        If Data <> "" Then
            campo = "Data"
            StrUpdate += "," & campo & "=cdate(?)"
        Else : StrUpdate += ",Data=Null"
        End If

        ' Only the sale with this code is changed; an unknown code updates no rows and raises
        ' nothing.
        strsql = StrUpdate & " where codVendita = " & codVendita

        Dim mycmd As New OleDbCommand(strsql, myconnection)
        ' Data is the only placeholder in the statement, so a single parameter suffices.
        If Data <> "" Then mycmd.Parameters.AddWithValue("@Data", Data)
        mycmd.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Returns the highest sale code, typically read right after InserisciVendita to learn the new
    ''' code.
    ''' </summary>
    Public Function restituisciUltimaVendita() As Long
        Dim mycmd As New OleDbCommand
        mycmd.CommandType = CommandType.Text
        mycmd.CommandText = "select max(codVendita) as Numero from TestataVendita_Pedane"
        mycmd.Connection = myconnection
        Dim MyReader As OleDbDataReader = mycmd.ExecuteReader
        MyReader.Read()
        If MyReader.HasRows Then
            ' MAX over an empty table yields Null, which & "" turns into empty text and Val into
            ' 0.
            restituisciUltimaVendita = Val(MyReader.Item("Numero") & "")
        Else
        End If
        MyReader.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.restituisciUltimaVendita", Err.Description)
        Else
        End If
    End Function

    Public Function NumeroVendite() As Long
        Dim mycmd As New OleDbCommand
        mycmd.CommandType = CommandType.Text
        mycmd.CommandText = "select count(*) as Numero from TestataVendita_Pedane"
        mycmd.Connection = myconnection
        Dim MyReader As OleDbDataReader = mycmd.ExecuteReader
        MyReader.Read()
        If MyReader.HasRows Then
            ' The count is concatenated to text and converted back to Long on assignment.
            NumeroVendite = MyReader.Item("Numero") & ""
        Else
        End If
        MyReader.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.NumeroVendite", Err.Description)
        Else
        End If
    End Function

    ''' <summary>
    ''' Loads one sale into the public fields. The inner joins need a matching carrier and pallet,
    ''' so a sale lacking either is not found and the fields keep their earlier values.
    ''' </summary>
    Public Sub CercaVendita(ByVal CodVendita As Long)
        strsql = "SELECT TestataVendita_Pedane.*, " & _
        " Anagrafiche.Nominativo, Pedane.Descrizione, Pedane.CodPedana  FROM Pedane INNER JOIN (Anagrafiche INNER JOIN TestataVendita_Pedane ON " & _
        " Anagrafiche.CodAnagrafica = TestataVendita_Pedane.RCodTrasportatore) ON " & _
        " Pedane.CodPedana = TestataVendita_Pedane.RcodPedana   " & _
        " where CodVendita = " & CodVendita
       
        Dim mycmd As New OleDbCommand
        mycmd.CommandType = CommandType.Text
        mycmd.CommandText = strsql
        mycmd.Connection = myconnection
        Dim MyReader As OleDbDataReader = mycmd.ExecuteReader
        MyReader.Read()
        If Not MyReader.HasRows Then
            MyReader.Close()
        Else
            Data = MyReader.Item("data") & ""
            NoteVendita = MyReader.Item("NoteVendita") & ""
            Prezzo = IIf(IsDBNull(MyReader.Item("prezzo")), 0, MyReader.Item("prezzo"))
            QuantitaData = IIf(IsDBNull(MyReader.Item("QuantitaData")), 0, MyReader.Item("QuantitaData"))
            QuantitaRicevuta = IIf(IsDBNull(MyReader.Item("QuantitaRicevuta")), 0, MyReader.Item("QuantitaRicevuta"))
            ' Read without a Null check; the inner join on RCodTrasportatore returns only rows
            ' whose code matches a carrier.
            RcodTrasportatore = MyReader.Item("RcodTrasportatore")
            Trasportatore = MyReader.Item("Nominativo") & ""
            Pedana = MyReader.Item("Descrizione") & ""
            RcodPedana = IIf(IsDBNull(MyReader.Item("RcodPedana")), 0, MyReader.Item("RcodPedana"))
            MyReader.Close()
            If Err.Number <> 0 Then
                Err.Raise(Err.Number, "cls_documenti.restiruiscinaszionita", Err.Description)
            Else

            End If
        End If
    End Sub

    Public Sub CancellaVendita(ByVal COdVendita As Long)
        ' Removes the sale with this code; an unknown code deletes nothing.
        strsql = "DELETE * FROM TestataVendita_Pedane WHERE COdVendita = " & COdVendita

        Dim mycmd As New OleDbCommand(strsql, myconnection)
        mycmd.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' With Connetti False the connection is created closed and must be opened before any other
    ''' method runs.
    ''' </summary>
    Public Sub New(Optional ByVal Connetti As Boolean = True)
        myconnection = New OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        If Connetti Then myconnection.Open()
    End Sub

    ''' <summary>
    ''' Closes the connection shared by all methods; commands issued afterwards fail because no
    ''' method here reopens it.
    ''' </summary>
    Public Sub chiudiconnessione()
        myconnection.Close()
    End Sub

End Class
