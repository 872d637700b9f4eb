' Reads and writes rows of the RigheCarico table through one OleDb connection, which the
' constructor opens and which stays open until ChiudiConnessione is called. The public string
' fields act as a row buffer: callers fill them, then InserisciRigheCarico writes a new row and
' returns its identity, or ModificaRigaDocumento updates an existing row. CaricaDatagridRighe goes
' the other way and fills a DataGridView with the lines of one load, checking each line's
' tipologia against a table from CLS_TipologieRighe. CaricaListaCarico fills a ListView with load
' headers, filtered by warehouse, supplier and date.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms

Public Class CLS_CaricoRighe
    ''' <summary>
    ''' Row values kept as text. An empty string means "leave the column out" on insert, and "set it
    ''' to Null" on update for the fields that go through AggiungiCampoModifica.
    ''' </summary>
    Public RCOdArticolo, CodiceArticolo, Descrizione, UnitaMisura, Quantita, Prezzo, Sconto1, Sconto2 As String
    Public Importo, IVa, Imponibile As String
    Public NumRIga As Short
    Public RcodTipologia As Integer
    Public DescTipologia As String
    Public RcodCarico As Long
    ''' <summary>
    ''' Set to True by EsisteDescTipologiaXArt when a line's article/tipologia pair is not found.
    ''' Nothing in this class sets it back to False, so it stays True after the first miss.
    ''' </summary>
    Public TipologiaMancante As Boolean = False
    Private myconnection As OleDb.OleDbConnection = New OleDb.OleDbConnection(strConn)
    ''' <summary>
    ''' Returns 0 when the row is missing, because CInt(Nothing) is 0. Also returns 0 when the
    ''' column is Null, because the failed conversion is swallowed by the Catch.
    ''' </summary>
    Function RestituisciTipologia(ByVal CodRigaCarico As Long) As Integer
        Dim mycomm As System.Data.OleDb.OleDbCommand, rst As Long
        Dim str As String
        str = "SELECT RCodTipologia FROM RigheCarico where CodRigaCarico=" & CodRigaCarico
        mycomm = New System.Data.OleDb.OleDbCommand(str, myconnection)
        Try
            rst = CInt(mycomm.ExecuteScalar())
        Catch ex As Exception

        End Try
        Return rst
    End Function
    ''' <summary>
    ''' Clears the grid, loads the tipologia table once, then writes one grid row per RigheCarico
    ''' line of the given load. If the load has no lines, the grid is left empty.
    ''' </summary>
    Public Sub CaricaDatagridRighe(ByVal RcodCarico As Long, ByVal DG As DataGridView)
        Dim Numeroriga As Short, Rcodarticolo As Long, cmddb As System.Data.OleDb.OleDbCommand, DT As DataTable
        Dim i, K As Integer
        Dim rst As OleDb.OleDbDataReader
        Dim C As CLS_TipologieRighe
        K = DG.RowCount
        cmddb = New System.Data.OleDb.OleDbCommand
        cmddb.CommandType = CommandType.Text
        DG.Rows.Clear()
        '------------------------Creaiamo DT e carichiamolo con Tipologie
        DT = New DataTable
        C = New CLS_TipologieRighe
        ' Only the DataTable is needed, so the helper's own connection is closed right away. Its
        ' Rcodarticolo and RcodTipologia columns are scanned for every line.
        DT = C.Get_DTtipologieRighe
        C.ChiudiConnessione()
        strsql = "select * from RigheCarico where RcodCarico=" & RcodCarico
        cmddb.CommandText = strsql
        cmddb.Connection = myconnection
        rst = cmddb.ExecuteReader()
        If Not rst.HasRows Then
            rst.Close()
            Exit Sub
        End If
        ' One row is added before the loop and one more per record, so there is always a spare row
        ' after row i-1. With 2 records the count goes 1, 2, 3, and the spare row at index 2 is
        ' removed after the loop.
        DG.Rows.Add(1)
        i = 1
        Do While rst.Read
            With rst
                DG.Rows.Add(1)
                ' Null article codes become 0. IIf evaluates both branches, which is harmless here
                ' because reading a Null field does not throw.
                Rcodarticolo = IIf(IsDBNull(rst("Rcodarticolo")), 0, rst("Rcodarticolo"))
                ' Assigns the class field, not a local, so after the load RcodTipologia holds the
                ' last line's value.
                RcodTipologia = IIf(IsDBNull(rst("RcodTipologia")), 0, rst("RcodTipologia"))

                DG.Rows(i - 1).Cells("DG_CodRIgaDOcumento").Value = rst("CodRigaCarico")
                DG.Rows(i - 1).Cells("DG_RCodarticolo").Value = rst("rcodarticolo")
                DG.Rows(i - 1).Cells("DG_Codarticolo").Value = rst("CodiceArticolo")
                DG.Rows(i - 1).Cells("DG_Descrizione").Value = rst("Descrizione")
                ' The tipologia text is shown only for a nonzero code whose pair exists in DT.
                ' Otherwise the cell stays empty and, for a nonzero code, TipologiaMancante is
                ' raised.
                If RcodTipologia <> 0 Then
                    Dim Esiste As Boolean
                    Esiste = EsisteDescTipologiaXArt(Rcodarticolo, RcodTipologia, DT)
                    If Esiste = True Then DG.Rows(i - 1).Cells("DG_Tipologia").Value = rst("DescTipologia") & ""
                End If
                DG.Rows(i - 1).Cells("DG_UnitaMisura").Value = rst("UnitaMisura")
                DG.Rows(i - 1).Cells("DG_Quantita").Value = rst("quantita")

                DG.Rows(i - 1).Cells("DG_Prezzo").Value = rst("prezzo")
                DG.Rows(i - 1).Cells("DG_ScontoUno").Value = rst("Sconto1")
                DG.Rows(i - 1).Cells("DG_ScontoDue").Value = rst("Sconto2")

                DG.Rows(i - 1).Cells("DG_Iva").Value = rst("iva")
                DG.Rows(i - 1).Cells("DG_Imponibile").Value = rst("Imponibile")

                ' Importo is recomputed from the row, so quantity 3 and price 2.5 show 7.5. If the
                ' product cannot be formed, for example because a field is Null, the stored
                ' importo is shown instead.
                Try
                    DG.Rows(i - 1).Cells("DG_Importo").Value = rst("quantita") * rst("prezzo")
                Catch ex As Exception
                    DG.Rows(i - 1).Cells("DG_Importo").Value = rst("importo")
                End Try


                i = i + 1
            End With
        Loop
        ' Drops the spare trailing row added by the pattern above.
        DG.Rows.RemoveAt(DG.Rows(i - 1).Index)
        rst.Close()
    End Sub
    ''' <summary>
    ''' Linear scan that stops at the first row matching both codes. The comparisons are late-bound
    ''' Object-to-Long equality.
    ''' </summary>
    Private Function EsisteDescTipologiaXArt(ByVal Rcodarticolo As Long, ByVal RcodTipologia As Long, ByVal DT As DataTable) As Boolean

        Dim ii As Integer = 0
        For ii = 0 To DT.Rows.Count - 1
            If DT.Rows(ii).Item("Rcodarticolo") = Rcodarticolo Then
                If DT.Rows(ii).Item("RcodTipologia") = RcodTipologia Then Return True
            End If
        Next
        TipologiaMancante = True
        Return False
    End Function
    ''' <summary>
    ''' The column list, the ? placeholders and the parameters grow in the same order. OleDb binds ?
    ''' by position, not by name, so the three must stay aligned when a field is added. The return
    ''' value is the identity of the new row.
    ''' </summary>
    Function InserisciRigheCarico(ByVal RcodCarico As Long) As Long
        Dim sqlstr, Campi, val As String

        Dim mycom1, mycom2 As OleDb.OleDbCommand
        mycom1 = New OleDb.OleDbCommand()
        ' RcodCarico is always the first column and the first parameter.
        campi = "RcodCarico" : val = "?" : mycom1.Parameters.AddWithValue("RcodCarico", RcodCarico)

        If CodiceArticolo <> "" Then campi = campi & ",CodiceArticolo" : val = val & ",?" : mycom1.Parameters.AddWithValue("CodiceArticolo", CodiceArticolo)
        ' A NumRIga of 0, or an RcodTipologia of 0 further down, is omitted, so the database
        ' default applies.
        If NumRIga <> 0 Then campi = campi & ",NumRiga" : val = val & ",?" : mycom1.Parameters.AddWithValue("NumRiga", NumRIga)
        If RCOdArticolo <> "" Then campi = campi & ",RCOdArticolo" : val = val & ",?" : mycom1.Parameters.AddWithValue("RCOdArticolo", RCOdArticolo)
        ' Descrizione is always written; Nothing becomes an empty string.
        campi = campi & ",Descrizione" : val = val & ",?" : mycom1.Parameters.AddWithValue("Descrizione", If(Descrizione, ""))
        If UnitaMisura <> "" Then campi = campi & ",UnitaMisura" : val = val & ",?" : mycom1.Parameters.AddWithValue("UnitaMisura", UnitaMisura)
        If Quantita <> "" Then campi = campi & ",Quantita" : val = val & ",?" : mycom1.Parameters.AddWithValue("Quantita", Quantita)
        If Prezzo <> "" Then campi = campi & ",Prezzo" : val = val & ",?" : mycom1.Parameters.AddWithValue("Prezzo", Prezzo)
        If Sconto1 <> "" Then campi = campi & ",Sconto1" : val = val & ",?" : mycom1.Parameters.AddWithValue("Sconto1", Sconto1)
        If Sconto2 <> "" Then campi = campi & ",Sconto2" : val = val & ",?" : mycom1.Parameters.AddWithValue("Sconto2", Sconto2)
        If Importo <> "" Then campi = campi & ",Importo" : val = val & ",?" : mycom1.Parameters.AddWithValue("Importo", Importo)
        If Imponibile <> "" Then campi = campi & ",Imponibile" : val = val & ",?" : mycom1.Parameters.AddWithValue("Imponibile", Imponibile)
        If IVa <> "" Then campi = campi & ",iva" : val = val & ",?" : mycom1.Parameters.AddWithValue("iva", IVa)
        If RcodTipologia <> 0 Then campi = campi & ",RcodTipologia" : val = val & ",?" : mycom1.Parameters.AddWithValue("RcodTipologia", RcodTipologia)
        If DescTipologia <> "" Then campi = campi & ",DescTipologia" : val = val & ",?" : mycom1.Parameters.AddWithValue("DescTipologia", DescTipologia)

        strsql = "insert into RigheCarico (" & campi & ")values(" & val & ")"
        mycom1.CommandText = strsql
        mycom1.Connection = myconnection
        mycom1.ExecuteNonQuery()
        '-----------------------recupero codice appena inserito
        mycom2 = New OleDb.OleDbCommand("SELECT@@IDENTITY", myconnection)
        ' Converted with CInt, so the result fits Integer range even though the function returns
        ' Long.
        Return CInt(mycom2.ExecuteScalar)
    End Function
    ''' <summary>
    ''' There is no Catch here. A missing row gives 0, a Null quantity throws, and a fractional
    ''' quantity is rounded: 2.5 becomes 2 and 3.5 becomes 4 under CInt's round-half-to-even.
    ''' </summary>
    Function RestituisciValoreDBQuantita(ByVal CodRigaCarico As Long) As Integer
        Dim mycomm As System.Data.OleDb.OleDbCommand
        Dim str As String
        str = "SELECT Quantita FROM RigheCarico where CodRigaCarico=" & CodRigaCarico
        mycomm = New System.Data.OleDb.OleDbCommand(str, myconnection)
        Return CInt(mycomm.ExecuteScalar())
    End Function
    ''' <summary>
    ''' Each segment ends with a comma, which is stripped at the end. RCOdArticolo and NumRIga are
    ''' written only when set. The text fields become Null when empty. The two tipologia columns are
    ''' always written, so 0 or Nothing overwrites the stored values.
    ''' </summary>
    Public Sub ModificaRigaDocumento(ByVal CodRigaCarico As Long)
        Dim campo, sqlstr As String, Mycomm As System.Data.OleDb.OleDbCommand
        Mycomm = New System.Data.OleDb.OleDbCommand()
        sqlstr = "update RigheCarico SET "
        ' The empty-string test comes first so AndAlso skips the numeric comparison, which could
        ' not convert "".
        If RCOdArticolo <> "" AndAlso RCOdArticolo <> 0 Then campo = "RCOdArticolo" : sqlstr = sqlstr & campo & "=?," : Mycomm.Parameters.AddWithValue(campo, RCOdArticolo)
        If NumRIga <> 0 Then campo = "NumRIga" : sqlstr = sqlstr & campo & "=?," : Mycomm.Parameters.AddWithValue(campo, NumRIga)
        AggiungiCampoModifica(Mycomm, sqlstr, "CodiceArticolo", CodiceArticolo)
        AggiungiCampoModifica(Mycomm, sqlstr, "Descrizione", Descrizione)
        AggiungiCampoModifica(Mycomm, sqlstr, "UnitaMisura", UnitaMisura)
        AggiungiCampoModifica(Mycomm, sqlstr, "Quantita", Quantita)
        AggiungiCampoModifica(Mycomm, sqlstr, "Prezzo", Prezzo)
        AggiungiCampoModifica(Mycomm, sqlstr, "Sconto1", Sconto1)
        AggiungiCampoModifica(Mycomm, sqlstr, "Sconto2", Sconto2)
        AggiungiCampoModifica(Mycomm, sqlstr, "Importo", Importo)
        AggiungiCampoModifica(Mycomm, sqlstr, "IVa", IVa)
        AggiungiCampoModifica(Mycomm, sqlstr, "Imponibile", Imponibile)

        campo = "RcodTipologia" : sqlstr = sqlstr & campo & "=?," : Mycomm.Parameters.AddWithValue(campo, RcodTipologia)
        campo = "DescTipologia" : sqlstr = sqlstr & campo & "=?," : Mycomm.Parameters.AddWithValue(campo, If(DescTipologia, ""))

        ' Removes the trailing comma. At least the two tipologia segments are always present, so
        ' the string is never cut into the SET keyword.
        sqlstr = Mid(sqlstr, 1, Len(sqlstr) - 1)

        strsql = sqlstr & " where CodRigaCarico = ?"
        ' Added last because the WHERE placeholder is the last ? in the text.
        Mycomm.Parameters.AddWithValue("CodRigaCarico", CodRigaCarico)
        Mycomm.CommandText = strsql
        Mycomm.Connection = myconnection
        Mycomm.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' sqlstr is ByRef so the appended segment reaches the caller. A parameter is added only when a
    ''' ? is added, which keeps the placeholder and parameter counts equal.
    ''' </summary>
    Private Sub AggiungiCampoModifica(ByVal cmd As System.Data.OleDb.OleDbCommand, ByRef sqlstr As String, ByVal campo As String, ByVal valore As String)
        If valore <> "" Then
            sqlstr = sqlstr & campo & "=?,"
            cmd.Parameters.AddWithValue(campo, valore)
        Else
            sqlstr = sqlstr & campo & "=Null,"
        End If
    End Sub
    ''' <summary>
    ''' Deletes a single line by key. The key is concatenated into the SQL text.
    ''' </summary>
    Public Sub EliminaRigaStampa(ByVal CodRigaCarico As Long)
        Dim mycom As System.Data.OleDb.OleDbCommand
        mycom = New System.Data.OleDb.OleDbCommand(strsql, myconnection)
        ' The "DELETE * FROM" form is Access SQL syntax.
        strsql = "DElete * from RigheCarico where CodRigaCarico = " & CodRigaCarico
        mycom = New System.Data.OleDb.OleDbCommand(strsql, myconnection)
        mycom.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Writes one INSERT per ListView item. Text is the article code; subitems 1, 3, 4, 5, 6, 7, 9
    ''' and 10 supply order number, quantity, price, VAT, the two discounts, total VAT and amount.
    ''' Subitems 2 and 8 are not read, and empty cells become 0.
    ''' </summary>
    Public Sub ImmettiRigheCarico(ByVal RcodCarico As Long, ByVal lst As ListView)
        Dim K As Integer, NuNuOrdine As Long
        Dim Campo, val As String
        Dim Quantita, PRezzo, IVA, Sconto, TOTivaRiga, Importo As Double
        Dim Mycomm As OleDb.OleDbCommand
        If lst.Items.Count = 0 Then Exit Sub
        For K = 0 To lst.Items.Count - 1

            Campo = "RcodCarico" : val = "'" & RcodCarico & "'"
            ' Implicit conversion of the item text to Long, so a non-numeric code throws before
            ' any insert for that item.
            Dim RcodArticolo As Long = lst.Items(K).Text
            Campo = Campo & ",RcodArticolo" : val = val & "," & RcodArticolo & ""
            NuNuOrdine = IIf(lst.Items(K).SubItems(1).Text = "", 0, lst.Items(K).SubItems(1).Text)
            Campo = Campo & ",NumOrdine" : val = val & "," & NuNuOrdine & ""
            Quantita = IIf(lst.Items(K).SubItems(3).Text = "", 0, lst.Items(K).SubItems(3).Text)
            ' Numbers are put into the SQL as quoted literals, formatted with the current culture,
            ' not passed as parameters.
            Campo = Campo & ",Quantita" : val = val & ",'" & Quantita & "'"
            PRezzo = IIf(lst.Items(K).SubItems(4).Text = "", 0, lst.Items(K).SubItems(4).Text)
            Campo = Campo & ",Prezzo" : val = val & ",'" & PRezzo & "'"
            IVA = IIf(lst.Items(K).SubItems(5).Text = "", 0, lst.Items(K).SubItems(5).Text)
            Campo = Campo & ",IVA" : val = val & ",'" & IVA & "'"
            Sconto = IIf(lst.Items(K).SubItems(6).Text = "", 0, lst.Items(K).SubItems(6).Text)
            Campo = Campo & ",Sconto" : val = val & ",'" & Sconto & "'"
            Dim Sconto2 As Double = IIf(lst.Items(K).SubItems(7).Text = "", 0, lst.Items(K).SubItems(7).Text)
            Campo = Campo & ",Sconto2" : val = val & ",'" & Sconto2 & "'"
            TOTivaRiga = IIf(lst.Items(K).SubItems(9).Text = "", 0, lst.Items(K).SubItems(9).Text)
            Campo = Campo & ",TOTiva" : val = val & ",'" & TOTivaRiga & "'"
            Importo = IIf(lst.Items(K).SubItems(10).Text = "", 0, lst.Items(K).SubItems(10).Text)
            Campo = Campo & ",Importo" : val = val & ",'" & Importo & "'"
            '--- e qui spariamo tutto sul DB
            strsql = "insert into RigheCarico (" & Campo & ")values(" & val & ")"
            Mycomm = New OleDb.OleDbCommand(strsql, myconnection)
            Mycomm.ExecuteNonQuery()
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds the columns on every call. Column 0 has width 0, so CodDocumento is kept on each
    ''' item without being visible. A zero or empty filter argument means no filter.
    ''' </summary>
    Public Sub CaricaListaCarico(ByVal lst As ListView, ByVal FRM As Form _
                         , Optional ByVal CodMagazzino As Long = 0 _
                         , Optional ByVal CodFornitore As Long = 0 _
                         , Optional ByVal DataInizio As String = "" _
                         , Optional ByVal DataFine As String = "")
        lst.Items.Clear()
        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = My.Resources._CLS_CaricoRighe.ListaArticoli
        lst.Columns.Add(My.Resources._CLS_CaricoRighe.CodDocumento, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_CaricoRighe.NumPointDocPoint, 75, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_CaricoRighe.DataCarico, 75, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_CaricoRighe.Contante, 75, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_CaricoRighe.TipoDocumento, 95, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_CaricoRighe.Fornitore, 95, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_CaricoRighe.Magazzino, 95, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_CaricoRighe.Imponibile, 75, HorizontalAlignment.Right)
        lst.Columns.Add(My.Resources._CLS_CaricoRighe.TOTPointIva, 75, HorizontalAlignment.Right)
        lst.Columns.Add(My.Resources._CLS_CaricoRighe.Totale, 75, HorizontalAlignment.Right)
        lst.Columns.Add(My.Resources._CLS_CaricoRighe.Pagato, 75, HorizontalAlignment.Right)

        Dim cmddb As OleDb.OleDbCommand, rst As OleDb.OleDbDataReader, LsttmW As ListViewItem
        Dim lsttmw1 As ListViewItem.ListViewSubItem
        Dim strsql As String
        ' The RIGHT JOINs keep every TestataCarico row even when the supplier or the warehouse is
        ' missing. Nominativo or descmag is then Null and shows as an empty cell.
        strsql = " SELECT TestataCarico.*, Anagrafiche.Nominativo, " _
                & "Magazzino.Descrizione as descmag " _
                & " FROM Magazzino RIGHT JOIN (Anagrafiche RIGHT JOIN TestataCarico ON " _
                & "Anagrafiche.CodAnagrafica =  TestataCarico.RcodFornitore) ON " _
                & "Magazzino.CodMagazzino = TestataCarico.RcodMagazzino where 1 = 1 "
        If CodMagazzino <> 0 Then
            strsql = strsql & " and CodMagazzino = " & CodMagazzino & ""
        End If
        If CodFornitore <> 0 Then
            strsql = strsql & " and CodAnagrafica = " & CodFornitore & ""
        End If
        ' When only one end of the range is given, the other is replaced by a far-off date so
        ' BETWEEN still works.
        If DataInizio <> "" Or DataFine <> "" Then
            If DataInizio = "" Then DataInizio = "01/01/1000"
            If DataFine = "" Then DataFine = "31/12/3000"
            strsql = strsql & " and DataCarico between cdate(?) and cdate(?)"
        End If

        strsql = strsql & " order by DataCarico"
        cmddb = New OleDb.OleDbCommand
        ' The two date parameters are added only when the BETWEEN clause exists, in the order of
        ' its two ? placeholders.
        If DataInizio <> "" Or DataFine <> "" Then
            cmddb.Parameters.AddWithValue("DataInizio", DataInizio)
            cmddb.Parameters.AddWithValue("DataFine", DataFine)
        End If
        cmddb.CommandType = CommandType.Text
        cmddb.CommandText = strsql
        cmddb.Connection = myconnection
        rst = cmddb.ExecuteReader
        Do While rst.Read
            ' Appending "" turns a Null field into an empty string for the ListView.
            LsttmW = lst.Items.Add(rst("CodDocumento") & "")
            lsttmw1 = LsttmW.SubItems.Add(rst("NumDocumento") & "")
            lsttmw1 = LsttmW.SubItems.Add(rst("DataCarico") & "")
            lsttmw1 = LsttmW.SubItems.Add(rst("Contante") & "")
            lsttmw1 = LsttmW.SubItems.Add(rst("TipoDocumento") & "")
            lsttmw1 = LsttmW.SubItems.Add(rst("Nominativo") & "")
            lsttmw1 = LsttmW.SubItems.Add(rst("descmag") & "")
            lsttmw1 = LsttmW.SubItems.Add(rst("Imponibile") & "")
            lsttmw1 = LsttmW.SubItems.Add(rst("TOTIva") & "")
            lsttmw1 = LsttmW.SubItems.Add(rst("Totale") & "")
            lsttmw1 = LsttmW.SubItems.Add(rst("Pagato") & "")
        Loop
        rst.Close()
        ' Err is the Visual Basic error object. If it holds an error number, that error is raised
        ' again with this method's source tag.
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls-carico.caricalistaclaric", Err.Description)
        Else
        End If
    End Sub
    ''' <summary>
    ''' Opens the connection at construction, so every method can run at once. The owner must call
    ''' ChiudiConnessione when done.
    ''' </summary>
    Public Sub New()
        myconnection.Open()
    End Sub
    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub
End Class
