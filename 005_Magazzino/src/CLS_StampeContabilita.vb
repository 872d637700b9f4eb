' Builds accounting lists of documents in a WinForms ListView and marks chosen documents as paid,
' all through one OleDb connection that New opens and ChiudiConnessione closes. Each loader clears
' the ListView, adds its own columns, runs a parameterised query against Stampa (issued documents)
' or TestataCarico (purchase documents) joined to Anagrafiche and ModalitaPagamento, and adds one
' row per record. The two save methods read back a list filled by the matching payable loader:
' they take the document code from subitem 1, which is the hidden CodStampa column. Every method
' builds its SQL in the same non-local strsql variable before running it.
Imports System.Windows.Forms
Public Class CLS_StampeContabilita

    ''' <summary>
    ''' Opened once in New and reused by every command. Nothing in the class reopens it, so no
    ''' method works after ChiudiConnessione.
    ''' </summary>
    Private myconnection As OleDb.OleDbConnection

    ''' <summary>
    ''' Expects a list filled by CaricaListaDocumentiDaPagareCarico, where subitem 1 holds
    ''' TestataCarico.CoDdocumento. For example, checked rows with codes 12 and 40 build "12,40,",
    ''' which becomes "12,40" before the update.
    ''' </summary>
    Public Sub SalvaDocumentiDaPagareCarico(ByVal lst As ListView)
        Dim i As Integer
        Dim CodDocumenti As String
        For i = 0 To lst.Items.Count - 1
            If lst.Items(i).Checked = True Then
                ' CLng turns the cell text into a number before it is joined into the IN list.
                ' Text that is not numeric throws here, before any update runs.
                CodDocumenti = CodDocumenti & CLng(lst.Items(i).SubItems(1).Text) & ","
            End If
        Next

        ' CodDocumenti starts as Nothing, and in VB Nothing = "" is True, so with no checked rows
        ' no command runs.
        If CodDocumenti = "" Then
        Else
            ' Drops the trailing comma left by the loop, so the IN list ends on a code.
            CodDocumenti = Mid(CodDocumenti, 1, Len(CodDocumenti) - 1)
            ' One UPDATE marks every checked document at once. Codes with no matching row change
            ' nothing.
            strsql = "Update TestataCarico set pagato = true where codDocumento in (" & CodDocumenti & ") "
            Dim mycmd As New OleDb.OleDbCommand(strsql, myconnection)

            mycmd.ExecuteNonQuery()
        End If

    End Sub

    ''' <summary>
    ''' Same process as SalvaDocumentiDaPagareCarico, but on the Stampa table. It expects a list
    ''' filled by CaricaListaDocumentiDaPagare, whose hidden subitem 1 holds Stampa.CoDdocumento.
    ''' </summary>
    Public Sub SalvaDocumentiDaPagare(ByVal lst As ListView)
        Dim i As Integer
        Dim CodDocumenti As String
        For i = 0 To lst.Items.Count - 1
            If lst.Items(i).Checked = True Then
                CodDocumenti = CodDocumenti & CLng(lst.Items(i).SubItems(1).Text) & ","
            End If
        Next

        If CodDocumenti = "" Then
        Else
            CodDocumenti = Mid(CodDocumenti, 1, Len(CodDocumenti) - 1)
            strsql = "Update stampa set pagato = true where codDocumento in (" & CodDocumenti & ") "
            Dim mycmd As New OleDb.OleDbCommand(strsql, myconnection)

            mycmd.ExecuteNonQuery()
        End If

    End Sub

    ''' <summary>
    ''' Lists Stampa documents flagged sospesa, ordered by type and then date, with the customer
    ''' name from the left join. The name is blank when the customer is not found.
    ''' </summary>
    Public Sub CaricaListaDocumentiSospesi(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "")
        Dim mycmd As OleDb.OleDbCommand
        Dim myread As OleDb.OleDbDataReader
        Dim litm As ListViewItem
        Dim sitm As ListViewItem.ListViewSubItem

        lst.View = View.Details
        lst.Items.Clear()
        lst.Columns.Clear()

        FRM.Text = "Lista Documenti Sospesi"
        lst.Columns.Add("TipoStampa", 95, HorizontalAlignment.Left)
        lst.Columns.Add("data", 95, HorizontalAlignment.Left)
        lst.Columns.Add("Cliente", 115, HorizontalAlignment.Right)
        lst.Columns.Add("TotaleFattura", 115, HorizontalAlignment.Right)
        lst.Columns.Add("Progressivo", 95, HorizontalAlignment.Right)

        strsql = "SELECT Stampa.CoDdocumento, Stampa.RcodCliente, Stampa.Progressivo, Stampa.data, Stampa.Riferimento, " & _
                " Stampa.TipoStampa, Stampa.TotaleFattura, Stampa.RcodDDT, Anagrafiche.Nominativo, ModalitaPagamento.GiorniRitardo, " & _
                " ModalitaPagamento.ModalitaPagamento" & _
                " FROM (Stampa LEFT JOIN Anagrafiche ON Stampa.RcodCliente = " & _
                " anagrafiche.CodAnagrafica) LEFT JOIN ModalitaPagamento ON Stampa.RcodPagamento = ModalitaPagamento.CodPagamento  " & _
                " WHERE ((([Stampa].[sospesa])=true))"

        ' A blank bound is widened to an extreme date, so the BETWEEN clause and its two
        ' parameters are always present. The query text therefore never changes with the inputs.
        If DataInizio = "" Then DataInizio = "01/01/1200"
        If DataFine = "" Then DataFine = "31/12/5000"

        ' OleDb binds ? placeholders by position, not by the @ names. DataInizio must therefore be
        ' added before DataFine, as it is below.
        strsql = strsql & " AND Stampa.data between cdate(?) and cdate(?)"

        strsql = strsql & " order by tipostampa,data"
        mycmd = New OleDb.OleDbCommand()
        mycmd.CommandType = CommandType.Text
        mycmd.CommandText = strsql
        mycmd.Connection = myconnection
        mycmd.Parameters.AddWithValue("@DataInizio", DataInizio)
        mycmd.Parameters.AddWithValue("@DataFine", DataFine)
        myread = mycmd.ExecuteReader()

        While myread.Read()
            ' Appending "" turns a DBNull field into an empty string, so null columns show as
            ' blank cells instead of throwing.
            litm = lst.Items.Add(myread("TipoStampa") & "")
            sitm = litm.SubItems.Add(myread("data") & "")
            sitm = litm.SubItems.Add(myread("Nominativo") & "")

            sitm = litm.SubItems.Add(myread("TotaleFattura") & "")
            sitm = litm.SubItems.Add(myread("Progressivo") & "")
        End While
        ' The reader is closed before returning because the shared connection serves later
        ' commands, and an open reader would block them.
        myread.Close()
        ' Re-raises any pending VB Err state under this source name.
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
        Else

        End If
    End Sub

    ''' <summary>
    ''' Lists D.d.T documents that are not suspended and whose code appears in no Stampa.RcodDDT,
    ''' meaning no other document refers to them yet.
    ''' </summary>
    Public Sub CaricaListaDDTdaFatturare(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "")
        Dim mycmd As OleDb.OleDbCommand
        Dim myread As OleDb.OleDbDataReader
        Dim litm As ListViewItem
        Dim sitm As ListViewItem.ListViewSubItem

        lst.View = View.Details
        lst.Columns.Clear()
        lst.Items.Clear()

        FRM.Text = "Lista D.d.T da Fatturare"
        lst.Columns.Add("TipoStampa", 95, HorizontalAlignment.Left)
        lst.Columns.Add("data", 95, HorizontalAlignment.Left)
        lst.Columns.Add("Cliente", 115, HorizontalAlignment.Right)
        lst.Columns.Add("TotaleFattura", 115, HorizontalAlignment.Right)
        lst.Columns.Add("Progressivo", 95, HorizontalAlignment.Right)

        ' The subquery excludes null RcodDDT values because NOT IN against a list containing NULL
        ' matches no row. Without that filter, the list would come back empty.
        strsql = " SELECT Stampa.CoDdocumento, Stampa.RcodCliente,Progressivo, Stampa.data, Stampa.Riferimento, " & _
                 " Stampa.TipoStampa, Stampa.TotaleFattura, Stampa.RcodDDT, Anagrafiche.Nominativo" & _
                 " FROM Stampa LEFT JOIN " & _
                 " Anagrafiche ON Stampa.RcodCliente = anagrafiche.CodAnagrafica" & _
                 " WHERE (((Stampa.CoDdocumento) Not In " & _
                 " (select rcodddt from stampa where rcodddt is not null)) AND ((Stampa.TipoStampa)='D.d.T')) and sospesa = false"

        If DataInizio = "" Then DataInizio = "01/01/1200"
        If DataFine = "" Then DataFine = "31/12/5000"

        ' The date range is appended after the sospesa condition. The two placeholders are still
        ' the only ones, bound in order below.
        strsql = strsql & " AND Stampa.data between cdate(?) and cdate(?)"

        mycmd = New OleDb.OleDbCommand()
        mycmd.CommandType = CommandType.Text
        mycmd.CommandText = strsql
        mycmd.Connection = myconnection
        mycmd.Parameters.AddWithValue("@DataInizio", DataInizio)
        mycmd.Parameters.AddWithValue("@DataFine", DataFine)
        myread = mycmd.ExecuteReader()

        While myread.Read()
            litm = lst.Items.Add(myread("TipoStampa") & "")
            sitm = litm.SubItems.Add(myread("data") & "")
            sitm = litm.SubItems.Add(myread("Nominativo") & "")

            sitm = litm.SubItems.Add(myread("TotaleFattura") & "")
            sitm = litm.SubItems.Add(myread("Progressivo") & "")
        End While
        myread.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
        Else

        End If
    End Sub


    ''' <summary>
    ''' Shows one row per document type with the summed VAT, taxable amount and invoice total in the
    ''' date range. Preventivo is left out, and a TOTALE row follows when at least one type was
    ''' found.
    ''' </summary>
    Public Sub CaricaListaTotaliStampe(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "")
        Dim mycmd As OleDb.OleDbCommand
        Dim myread As OleDb.OleDbDataReader
        Dim litm As ListViewItem
        Dim sitm As ListViewItem.ListViewSubItem

        lst.View = View.Details
        lst.Columns.Clear()
        lst.Items.Clear()

        Dim SommaToTfattura As Double, SommaToTimponibile As Double, SommaToTiva As Double
        Dim trovato As Boolean

        FRM.Text = "Lista Totali per Tipo Documento"
        lst.Columns.Add("TipoStampa", 105, HorizontalAlignment.Left)
        lst.Columns.Add("TOT. iva", 105, HorizontalAlignment.Right)
        lst.Columns.Add("TOT. Imponibile", 135, HorizontalAlignment.Right)
        lst.Columns.Add("TOT. Fattura", 115, HorizontalAlignment.Right)


        ' The FROM(Stampa) form is accepted by the provider as a plain table reference.
        strsql = "SELECT Stampa.TipoStampa, Sum(totiva) AS SommaDiTotIva, Sum(Stampa.TotaleFattura)  AS SommaDiTotaleFattura, Sum(Stampa.TOTImponibile) AS SommaDiTOTImponibile " & _
                " FROM(Stampa) "

        If DataInizio = "" Then DataInizio = "01/01/1200"
        If DataFine = "" Then DataFine = "31/12/5000"

        strsql = strsql & " where Stampa.data between cdate(?) and cdate(?)"

        ' HAVING filters on the grouping column, so Preventivo rows are dropped after grouping.
        strsql = strsql & " GROUP BY Stampa.TipoStampa having TipoStampa <> 'Preventivo'"
        mycmd = New OleDb.OleDbCommand()
        mycmd.CommandType = CommandType.Text
        mycmd.CommandText = strsql
        mycmd.Connection = myconnection
        mycmd.Parameters.AddWithValue("@DataInizio", DataInizio)
        mycmd.Parameters.AddWithValue("@DataFine", DataFine)
        Dim i As Integer
        trovato = False
        myread = mycmd.ExecuteReader()

        While myread.Read()
            litm = lst.Items.Add(myread("TipoStampa") & "")

            ' A null VAT sum is shown as 0.00. The Tag keeps the unformatted value for the grand
            ' total.
            sitm = litm.SubItems.Add(FormatNumber(IIf(IsDBNull(myread("SommaDiTotIva")) = True, 0, myread("SommaDiTotIva")), 2))
            sitm.Tag = IIf(IsDBNull(myread("SommaDiTotIva")) = True, 0, myread("SommaDiTotIva"))
            sitm = litm.SubItems.Add(FormatNumber((myread("SommaDiTOTImponibile")), 2))
            sitm.Tag = myread("SommaDiTOTImponibile")
            sitm = litm.SubItems.Add(FormatNumber((myread("SommaDiTotaleFattura")), 2))
            sitm.Tag = myread("SommaDiTotaleFattura")
            ' Records that at least one group was read, so no TOTALE row is added to an empty
            ' list.
            trovato = True

        End While
        myread.Close()
        ' The grand totals are summed again from the unrounded sums kept in each cell's Tag, so
        ' rounding to 2 decimals happens only when the TOTALE row is shown.
        If trovato = True Then
            ' Runs before the blank and TOTALE rows are added, so those rows are not counted in
            ' the sums.
            For i = 0 To lst.Items.Count - 1
                SommaToTiva = SommaToTiva + CDbl(lst.Items(i).SubItems(1).Tag)
                SommaToTimponibile = SommaToTimponibile + CDbl(lst.Items(i).SubItems(2).Tag)
                SommaToTfattura = SommaToTfattura + CDbl(lst.Items(i).SubItems(3).Tag)
            Next

            ' Two empty rows separate the per-type lines from the TOTALE line.
            litm = lst.Items.Add("")
            litm = lst.Items.Add("")
            litm = lst.Items.Add("TOTALE")
            ' For example, VAT sums 22.5 and 11.255 add up to 33.755, and that total is formatted
            ' only here.
            sitm = litm.SubItems.Add(FormatNumber(SommaToTiva, 2))
            sitm = litm.SubItems.Add(FormatNumber(SommaToTimponibile, 2))
            sitm = litm.SubItems.Add(FormatNumber(SommaToTfattura, 2))
        End If

    End Sub

    ''' <summary>
    ''' Lists unpaid purchase documents that are not Preventivo and whose due date has already
    ''' passed. The due date is DataCarico plus GiorniRitardo days, with 0 days when there is no
    ''' payment mode. For example, 1 March with 30 days is listed once now is after 31 March.
    ''' </summary>
    Public Sub CaricaListaDocumentiDaPagareCarico(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "", Optional ByVal TipoStampa As String = "", Optional ByVal RcodFornitore As Long = 0)
        Dim mycmd As OleDb.OleDbCommand
        Dim myread As OleDb.OleDbDataReader
        Dim litm As ListViewItem
        Dim sitm As ListViewItem.ListViewSubItem

        lst.View = View.Details
        lst.Columns.Clear()
        lst.Items.Clear()

        lst.Columns.Add("TipoStampa", 95, HorizontalAlignment.Left)
        ' Zero width hides the document code, but SalvaDocumentiDaPagareCarico still reads it from
        ' this column.
        lst.Columns.Add("CodStampa", 0, HorizontalAlignment.Left)
        lst.Columns.Add("data", 85, HorizontalAlignment.Left)
        lst.Columns.Add("Fornitore", 85, HorizontalAlignment.Right)
        lst.Columns.Add("Totale", 75, HorizontalAlignment.Right)
        lst.Columns.Add("Pagamento", 125, HorizontalAlignment.Right)

        strsql = " SELECT TestataCarico.CoDdocumento, TestataCarico.RcodFornitore, TestataCarico.DataCarico,  " & _
                "  TestataCarico.TipoDocumento, TestataCarico.Totale, Anagrafiche.nominativo , " & _
                " ModalitaPagamento.ModalitaPagamento, ModalitaPagamento.GiorniRitardo " & _
                " FROM (TestataCarico LEFT JOIN " & _
                " Anagrafiche ON TestataCarico.rCOdFornitore = Anagrafiche.CodAnagrafica) LEFT JOIN " & _
                " ModalitaPagamento ON TestataCarico.RcodPagamento = ModalitaPagamento.CodPagamento  " & _
                " WHERE (((TestataCarico.Pagato)=False) AND " & _
                " ((Now())>DateAdd('d',iif(isnull(GiorniRitardo),0,GiorniRitardo),[DataCarico]))) and TipoDocumento  <> 'Preventivo'"
        If DataInizio = "" Then DataInizio = "01/01/1200"
        If DataFine = "" Then DataFine = "31/12/5000"

        strsql = strsql & " AND TestataCarico.DataCarico between cdate(?) and cdate(?)"


        ' This check must match the one at the parameter step. Otherwise the number of ?
        ' placeholders and the number of added parameters differ.
        If TipoStampa <> "" Then
            strsql = strsql & " and TipoDocumento = ? "
        End If
        ' Zero means no supplier filter. Otherwise the Long is written straight into the SQL as
        ' digits.
        If RcodFornitore <> 0 Then
            strsql = strsql & " and RcodFornitore = " & RcodFornitore & " "
        End If

        strsql = strsql & " Order by DataCarico"

        mycmd = New OleDb.OleDbCommand()
        mycmd.CommandType = CommandType.Text
        mycmd.CommandText = strsql
        mycmd.Connection = myconnection
        ' Parameters are added in placeholder order: the two dates first, then the type when one
        ' is given.
        mycmd.Parameters.AddWithValue("@DataInizio", DataInizio)
        mycmd.Parameters.AddWithValue("@DataFine", DataFine)
        If TipoStampa <> "" Then
            mycmd.Parameters.AddWithValue("@TipoDocumento", TipoStampa)
        End If
        myread = mycmd.ExecuteReader()

        While myread.Read()
            litm = lst.Items.Add(myread("TipoDocumento") & "")
            sitm = litm.SubItems.Add(myread("CoDdocumento"))
            sitm = litm.SubItems.Add(myread("DataCarico") & "")
            sitm = litm.SubItems.Add(myread("nominativo") & "")
            sitm = litm.SubItems.Add(myread("Totale") & "")
            sitm = litm.SubItems.Add(myread("ModalitaPagamento") & "")

        End While
        myread.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
        Else

        End If
    End Sub

    ''' <summary>
    ''' Lists every unpaid, non-suspended document that is not Preventivo, whether it is due yet or
    ''' not. Overdue rows are marked in code, not filtered out in SQL.
    ''' </summary>
    Public Sub CaricaListaDocumentiDaPagare(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "", Optional ByVal TipoStampa As String = "", Optional ByVal COdCLiente As Long = 0)
        Dim mycmd As OleDb.OleDbCommand
        Dim myread As OleDb.OleDbDataReader
        Dim litm As ListViewItem
        Dim sitm As ListViewItem.ListViewSubItem

        lst.View = View.Details
        lst.Columns.Clear()
        lst.Items.Clear()

        FRM.Text = "Lista Documento da Pagare"
        lst.Columns.Add("TipoStampa", 95, HorizontalAlignment.Left)
        lst.Columns.Add("CodStampa", 0, HorizontalAlignment.Left)
        lst.Columns.Add("data", 85, HorizontalAlignment.Left)
        lst.Columns.Add("Cliente", 85, HorizontalAlignment.Right)
        lst.Columns.Add("Totale", 75, HorizontalAlignment.Right)
        lst.Columns.Add("Progressivo", 65, HorizontalAlignment.Right)
        lst.Columns.Add("Pagamento", 125, HorizontalAlignment.Right)

        strsql = " SELECT Stampa.CoDdocumento, Stampa.RcodCliente, Stampa.Progressivo, Stampa.data, " & _
                "  Stampa.Riferimento, Stampa.TipoStampa, Stampa.TotaleFattura, Stampa.RcodDDT, Anagrafiche.Nominativo, " & _
                " ModalitaPagamento.ModalitaPagamento, ModalitaPagamento.GiorniRitardo " & _
                " FROM (Stampa LEFT JOIN " & _
                " Anagrafiche ON Stampa.RcodCliente = anagrafiche.CodAnagrafica) LEFT JOIN " & _
                " ModalitaPagamento ON Stampa.RcodPagamento = ModalitaPagamento.CodPagamento  " & _
                " WHERE ((Stampa.Pagato)=False) AND " & _
                " TipoStampa  <> 'Preventivo' AND stampa.sospesa=False "

        If DataInizio = "" Then DataInizio = "01/01/1200"
        If DataFine = "" Then DataFine = "31/12/5000"

        strsql = strsql & " AND Stampa.data between cdate(?) and cdate(?)"


        If TipoStampa <> "" Then
            ' The optional type filter adds a third placeholder, which is bound after the two
            ' dates.
            strsql = strsql & " and tipostampa = ? "
        End If
        If COdCLiente <> 0 Then
            ' Zero means all customers. Otherwise the code is inlined as digits.
            strsql = strsql & " and rCodCliente = " & COdCLiente & " "
        End If
        strsql = strsql & " Order by Data"

        mycmd = New OleDb.OleDbCommand()
        mycmd.CommandType = CommandType.Text
        mycmd.CommandText = strsql
        mycmd.Connection = myconnection
        mycmd.Parameters.AddWithValue("@DataInizio", DataInizio)
        mycmd.Parameters.AddWithValue("@DataFine", DataFine)
        If TipoStampa <> "" Then
            mycmd.Parameters.AddWithValue("@TipoStampa", TipoStampa)
        End If
        myread = mycmd.ExecuteReader()

        While myread.Read()
            litm = lst.Items.Add(myread("TipoStampa") & "")
            sitm = litm.SubItems.Add(myread("CoDdocumento"))
            sitm = litm.SubItems.Add(myread("data") & "")
            sitm = litm.SubItems.Add(myread("Nominativo") & "")
            sitm = litm.SubItems.Add(myread("TotaleFattura") & "")
            sitm = litm.SubItems.Add(myread("Progressivo") & "")
            sitm = litm.SubItems.Add(myread("ModalitaPagamento") & "")
            ' True makes the row's BackColor apply to every subitem, so the whole row turns red.
            litm.UseItemStyleForSubItems = True
            ' Due date is the document date plus GiorniRitardo days, with 0 days for no payment
            ' mode. For example, 10 January with 60 days gives 11 March in a non-leap year, and
            ' the row turns red from then on.
            If Now > DateAdd("d", IIf(IsDBNull(myread("GiorniRitardo")) = True, 0, myread("GiorniRitardo")), myread("data")) Then
                litm.BackColor = Color.Red
            End If
        End While
        myread.Close()
    End Sub

    ''' <summary>
    ''' Opens the connection as soon as the object is built. If it fails to open, New throws and no
    ''' instance is returned.
    ''' </summary>
    Public Sub New()
        myconnection = New OleDb.OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        myconnection.Open()
    End Sub

    ''' <summary>
    ''' Must be called when the caller has finished. After it, every other method fails because the
    ''' connection is never reopened.
    ''' </summary>
    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub

End Class
