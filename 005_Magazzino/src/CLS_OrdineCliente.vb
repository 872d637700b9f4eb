''' <summary>
''' Reads and writes customer orders in an OleDb database: each order has one header in
''' ordiniClienti and rows in OrdiniRighe that point back to it through RcodOrdine. The caller first
''' fills the public header or row fields, then calls an insert or update method, which turns those
''' fields into command parameters. CercaStampa goes the other way and loads one header from the
''' database into the same fields. The list and grid loaders show orders in WinForms controls. Every
''' method runs on the one connection passed to the constructor, and strSql, CMD and mvTrans are
''' shared scratch state that each call overwrites.
''' </summary>
Public Class CLS_OrdineCliente
    Dim Conn As New System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Header fields: they are read by InserisciOrdine and ModificaTestata and filled by
    ''' CercaStampa.
    ''' </summary>
    Public CodOrdineCliente As Integer
    Public RcodCliente As Integer
    Public Notizie As String
    Public DataOrdine As Date


    ''' <summary>
    ''' Row fields: InserisciRiga and ModificaRiga read these, so set them all before either call.
    ''' </summary>
    Public CodRigaOrdine As Integer
    Public RcodOrdine As Integer
    Public RcodArticolo As Integer
    Public Numero As Integer
    Public Evaso As Boolean

    ''' <summary>
    ''' When a caller passes UseTransaction = True, the insert and update methods enlist their
    ''' command in this transaction.
    ''' </summary>
    Private mvTrans As System.Data.OleDb.OleDbTransaction
    Private RDR As System.Data.OleDb.OleDbDataReader
    Private CMD As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Every method reassigns this SQL text, so it only holds the statement of the most recent
    ''' call.
    ''' </summary>
    Private strSql As String

    Public Nominativo As String
    ''' <summary>
    ''' Descrizione (modificata) dell'articolo
    ''' </summary>
    Public DescArticolo As String


    Public Function InserisciRiga(ByVal ordiniClienti As Int16, Optional ByVal UseTransaction As Boolean = False) As Integer


        ' OleDb parameters bind by position, not by name, so the Parameters.Add calls below must
        ' stay in the same order as the placeholders in this statement.
        strSql = "INSERT INTO OrdiniRighe (RcodOrdine,RcodArticolo,Numero,Evaso,DescArticolo) values (@RcodOrdine,@RcodArticolo,@Numero,@Evaso,@DescArticolo)"

        CMD = New System.Data.OleDb.OleDbCommand(strSql, Conn)
      With CMD
            .Parameters.Add("@RcodOrdine", System.Data.OleDb.OleDbType.Integer).Value = RcodOrdine
            .Parameters.Add("@RcodArticolo", System.Data.OleDb.OleDbType.Integer).Value = RcodArticolo
            .Parameters.Add("@Numero", System.Data.OleDb.OleDbType.Integer).Value = Numero
            .Parameters.Add("@Evaso", System.Data.OleDb.OleDbType.Boolean).Value = Evaso
            ' Appending "" turns a Nothing description into an empty string, so the column gets ''
            ' rather than NULL.
            .Parameters.Add("@DescArticolo", System.Data.OleDb.OleDbType.VarChar).Value = DescArticolo & ""


            If UseTransaction Then .Transaction = mvTrans
            .ExecuteNonQuery()
        End With
        CMD = Nothing
        ' @@IDENTITY returns the last auto-number generated on this connection, which is the key
        ' of the row just inserted, and that key becomes the return value.
        Dim IDD As New System.Data.OleDb.OleDbCommand("SELECT@@IDENTITY", Conn)
        Dim ID As Int32 = IDD.ExecuteScalar()
        Return ID

    End Function

    Public Function InserisciOrdine(Optional ByVal UseTransaction As Boolean = False) As Integer


        ' Here too the parameters are positional: RcodCliente, Notizie, DataOrdine must be added
        ' in exactly this order.
        strSql = "INSERT INTO ordiniClienti (RcodCliente,Notizie,DataOrdine) values (@RcodCliente,@Notizie,@DataOrdine)"

        CMD = New System.Data.OleDb.OleDbCommand(strSql, Conn)
        With CMD
            .Parameters.Add("@RcodCliente", System.Data.OleDb.OleDbType.Integer).Value = RcodCliente
            .Parameters.Add("@Notizie", System.Data.OleDb.OleDbType.VarChar).Value = Notizie & ""
            ' An unset Date field equals Date.MinValue, so an order with no date is stored as
            ' NULL. CercaStampa reads a NULL back as Nothing, which is MinValue again, so the
            ' value round-trips.
            .Parameters.Add("@DataOrdine", System.Data.OleDb.OleDbType.Date).Value = IIf(DataOrdine = Date.MinValue, DBNull.Value, DataOrdine)
            If UseTransaction Then .Transaction = mvTrans
            .ExecuteNonQuery()
        End With
        CMD = Nothing
        ' The returned value is the new CodOrdineCliente, which callers can then put in RcodOrdine
        ' when they insert the order's rows.
        Dim IDD As New System.Data.OleDb.OleDbCommand("SELECT@@IDENTITY", Conn)
        Dim ID As Int32 = IDD.ExecuteScalar()
        Return ID

    End Function


    Public Sub ModificaTestata(ByVal CodOrdineCliente As Int16, Optional ByVal UseTransaction As Boolean = False)
        ' The header keeps its key: the WHERE clause targets the CodOrdineCliente argument, and
        ' only the three data columns are rewritten.
        strSql = "UPDATE ordiniClienti SET RcodCliente=@RcodCliente, Notizie=@Notizie,DataOrdine=@DataOrdine   WHERE CodOrdineCliente = " & CodOrdineCliente
        CMD = New System.Data.OleDb.OleDbCommand(strSql, Conn)
        With CMD
            .Parameters.Add("@RcodCliente", System.Data.OleDb.OleDbType.Integer).Value = RcodCliente
            .Parameters.Add("@Notizie", System.Data.OleDb.OleDbType.VarChar).Value = Notizie & ""
            .Parameters.Add("@DataOrdine", System.Data.OleDb.OleDbType.Date).Value = IIf(DataOrdine = Date.MinValue, DBNull.Value, DataOrdine)
            If UseTransaction Then .Transaction = mvTrans
            .ExecuteNonQuery()
        End With
        CMD = Nothing
    End Sub

    Public Sub ModificaRiga(ByVal CodOrdine As Int16, Optional ByVal UseTransaction As Boolean = False)
        ' The row to update is chosen by the CodRigaOrdine field, so set that field to the target
        ' row's key before the call.
        strSql = "UPDATE OrdiniRighe SET RcodOrdine=@RcodOrdine,RcodArticolo=@RcodArticolo, Numero=@Numero,Evaso=@Evaso,DescArticolo=@DescArticolo   WHERE CodRigaOrdine = " & CodRigaOrdine
        CMD = New System.Data.OleDb.OleDbCommand(strSql, Conn)
         With CMD
            .Parameters.Add("@RcodOrdine", System.Data.OleDb.OleDbType.Integer).Value = RcodOrdine
            .Parameters.Add("@RcodArticolo", System.Data.OleDb.OleDbType.Integer).Value = RcodArticolo
            .Parameters.Add("@Numero", System.Data.OleDb.OleDbType.Integer).Value = Numero
            .Parameters.Add("@Evaso", System.Data.OleDb.OleDbType.Boolean).Value = Evaso
            .Parameters.Add("@DescArticolo", System.Data.OleDb.OleDbType.VarChar).Value = DescArticolo & ""


            If UseTransaction Then .Transaction = mvTrans
            .ExecuteNonQuery()
        End With
        CMD = Nothing
    End Sub


    ''' <summary>
    ''' Fills lst with one line per order row, matched to its order and customer, and can be
    ''' narrowed to one article through RcodArticolo.
    ''' </summary>
    Public Sub CaricaListaDettaglio(ByVal lst As ListView, _
                          Optional ByVal DataInizio As String = "", _
                          Optional ByVal DataFine As String = "", _
                          Optional ByVal RCodCliente As Integer = 0, _
                          Optional ByVal RcodArticolo As Integer = 0)
        Dim cmd As New System.Data.OleDb.OleDbCommand
        cmd.CommandType = CommandType.Text
        lst.Items.Clear()
        lst.Columns.Clear()


        ' The WHERE test on rcodordine drops the orders that the RIGHT JOIN brings in without any
        ' row, so only orders that have rows are listed.
        strSql = "SELECT Anagrafiche.Nominativo,OrdiniRighe.RcodOrdine , Anagrafiche.Cognome, OrdiniRighe.DescArticolo, " & _
        " OrdiniRighe.Numero, OrdiniRighe.Evaso FROM OrdiniRighe RIGHT JOIN (OrdiniClienti INNER " & _
        " JOIN Anagrafiche ON OrdiniClienti.RcodCliente = Anagrafiche.CodAnagrafica) ON " & _
        " OrdiniRighe.RcodOrdine = OrdiniClienti.CodOrdineCliente WHERE rcodordine is not null "

        If Not (RcodArticolo = 0) Then strSql &= " and OrdiniRighe.RcodArticolo = " & RcodArticolo & ""
       
        strSql &= " order by CodOrdineCliente"
        cmd.CommandText = strSql
        cmd.Connection = Conn
        Dim RD As OleDb.OleDbDataReader = cmd.ExecuteReader()
        Dim IT As ListViewItem
        Dim SubI As ListViewItem.ListViewSubItem

        lst.Columns.Clear()
        ' A column width of 0 hides the order code, but it stays as the item text, so a selected
        ' item still carries its order key.
        lst.Columns.Add(My.Resources._CLS_OrdineCliente.RcodOrdine, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_OrdineCliente.Nominativo, 220, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_OrdineCliente.Articolo, 100, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_OrdineCliente.Numero, 100, HorizontalAlignment.Left)
        Do While RD.Read() = True
            With RD
                IT = lst.Items.Add(.Item("RcodOrdine"))


                SubI = IT.SubItems.Add(.Item("Nominativo") & "")
                SubI = IT.SubItems.Add(.Item("DescArticolo") & "")
                ' Each value is concatenated with "" so that a NULL from the database shows up as
                ' an empty cell.
                SubI = IT.SubItems.Add(.Item("Numero") & "")
            End With
        Loop
        RD.Close()
    End Sub


    ''' <summary>
    ''' Lists order headers with the customer name. It can be filtered by customer and by a date
    ''' range given as text.
    ''' </summary>
    Public Sub CaricaLista(ByVal lst As ListView, _
                         Optional ByVal DataInizio As String = "", _
                         Optional ByVal DataFine As String = "", _
                         Optional ByVal RCodCliente As Integer = 0, _
                         Optional ByVal RcodArticolo As Integer = 0)
        Dim cmd As New System.Data.OleDb.OleDbCommand
        cmd.CommandType = CommandType.Text
        lst.Items.Clear()
        lst.Columns.Clear()


        strSql = "SELECT Anagrafiche.Nominativo, Anagrafiche.Cognome, OrdiniClienti.DataOrdine, " & _
        " OrdiniClienti.CodOrdineCliente FROM OrdiniClienti INNER JOIN Anagrafiche ON " & _
        " OrdiniClienti.RcodCliente = Anagrafiche.CodAnagrafica WHERE 1=1 "

        If Not (RCodCliente = 0) Then strSql &= " and OrdiniClienti.RCodCliente = " & RCodCliente & ""
        ' When only one end of the range is given, the other end takes a far-off default, so the
        ' filter stays open on that side. cdate makes the database parse both strings as dates.
        If Not (DataInizio = "") Or Not (DataFine = "") Then
            If (DataInizio = "") Then DataInizio = "01/01/1000"
            If (DataFine = "") Then DataFine = "31/12/3000"
            strSql = strSql & " and DataOrdine between cdate(@DataInizio) and cdate(@DataFine)"
            cmd.Parameters.Add("@DataInizio", System.Data.OleDb.OleDbType.VarChar).Value = DataInizio
            cmd.Parameters.Add("@DataFine", System.Data.OleDb.OleDbType.VarChar).Value = DataFine
        End If
        strSql &= " order by CodOrdineCliente"
        cmd.CommandText = strSql
        cmd.Connection = Conn
        Dim RD As OleDb.OleDbDataReader = cmd.ExecuteReader()
        Dim IT As ListViewItem
        Dim SubI As ListViewItem.ListViewSubItem

        lst.Columns.Clear()
        ' The hidden first column holds CodOrdineCliente, which is the key that EliminaOrdine and
        ' CercaStampa expect.
        lst.Columns.Add(My.Resources._CLS_OrdineCliente.CodOrdineCliente, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_OrdineCliente.Nominativo, 220, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_OrdineCliente.Cognome, 100, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_OrdineCliente.DataOrdine, 100, HorizontalAlignment.Left)
        Do While RD.Read() = True
            With RD

                IT = lst.Items.Add(.Item("CodOrdineCliente"))


                SubI = IT.SubItems.Add(.Item("Nominativo") & "")
                SubI = IT.SubItems.Add(.Item("Cognome") & "")
                SubI = IT.SubItems.Add(.Item("DataOrdine") & "")
            End With
        Loop
        RD.Close()
    End Sub
    Public Sub EliminaRiga(ByVal CodRigaOrdine As Long)
        Dim CMD As New System.Data.OleDb.OleDbCommand(strSql, Conn)
        ' Removes a single row, identified by its key.
        strSql = "DElete * from OrdiniRighe where CodRigaOrdine = " & CodRigaOrdine
        CMD = New System.Data.OleDb.OleDbCommand(strSql, Conn)
        CMD.ExecuteNonQuery()
    End Sub
    Public Sub EliminaOrdine(ByVal CodOrdineCliente As Long)

        ' The header is deleted first and then its rows. The two statements run separately with no
        ' transaction, so if the second one fails, the header is gone and its rows remain.
        strSql = "DELETE * FROM ordiniClienti where CodOrdineCliente = " & CodOrdineCliente
        Dim CMD As New System.Data.OleDb.OleDbCommand(strSql, Conn)
        CMD.ExecuteNonQuery()
        strSql = "DElete * from OrdiniRighe where RcodOrdine = " & CodOrdineCliente
        CMD = New System.Data.OleDb.OleDbCommand(strSql, Conn)
        CMD.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Loads one order header, together with the customer name, into the public fields. If the key
    ''' is not found, the fields are left unchanged.
    ''' </summary>
    Public Sub CercaStampa(ByVal CodOrdineCliente As Long)
        Dim cmd As New System.Data.OleDb.OleDbCommand

        cmd.CommandType = CommandType.Text
        strSql = "SELECT Anagrafiche.Nominativo, * FROM ordiniClienti INNER JOIN Anagrafiche ON " & _
          " ordiniClienti.RcodCliente = Anagrafiche.CodAnagrafica   where CodOrdineCliente = " & CodOrdineCliente
        cmd.CommandText = strSql
        cmd.Connection = Conn
        Dim RD As OleDb.OleDbDataReader = cmd.ExecuteReader()
        Try

        RD.Read()
        If Not RD.HasRows Then
            RD.Close() : Exit Sub
        End If
        With RD

            ' A NULL date comes back as Nothing, which is Date.MinValue, and InserisciOrdine and
            ' ModificaTestata write that value back as NULL.
            DataOrdine = IIf(IsDBNull(.Item("DataOrdine")), Nothing, .Item("DataOrdine"))
            RcodCliente = IIf(IsDBNull(.Item("RcodCliente")), 0, .Item("RcodCliente"))
            Nominativo = .Item("Nominativo") & ""    'campo della ricerca
            Notizie = .Item("Notizie") & ""

            .Close()

            ' Re-raises any error still pending in the VB Err object, with a fixed source string.
            If Err.Number <> 0 Then
                Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)
            End If

        End With
        Finally
            ' Runs on every exit path; the reader may already be closed at this point.
            RD.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Fills DG with the rows of order RcodOrdine. The grid must already have the named columns
    ''' used below.
    ''' </summary>
    Public Sub CaricaDatagridRighe(ByVal RcodOrdine As Long, _
                         ByVal DG As DataGridView)

        Dim I As Integer
        Dim CountRow As Integer = DG.RowCount
        Dim cmd As New System.Data.OleDb.OleDbCommand

        cmd.CommandType = CommandType.Text
        DG.Rows.Clear()
        strSql = "SELECT * FROM OrdiniRighe where RcodOrdine = " & RcodOrdine
        cmd.CommandText = strSql
        cmd.Connection = Conn
        Dim RD As OleDb.OleDbDataReader = cmd.ExecuteReader()
        Dim dtTipologia As New DataTable
        Dim CLTipoRiga As New CLS_TipologieRighe



        ' The row-type table is loaded, and its own connection closed, before the empty-result
        ' check, so this happens on every call.
        dtTipologia = CLTipoRiga.Get_DTtipologieRigheFull()
        CLTipoRiga.ChiudiConnessione()
        If Not RD.HasRows Then
            RD.Close()
            Exit Sub
        End If
       

        DG.Rows.Add(1)
        I = 1
        Do While RD.Read()
            With RD
                DG.Rows.Add(1)

                DG.Rows(I - 1).Cells("DG_CodRIgaDOcumento").Value = .Item("CodRigaOrdine")
                DG.Rows(I - 1).Cells("DG_Codarticolo").Value = .Item("RcodArticolo")
                DG.Rows(I - 1).Cells("DG_Descrizione").Value = .Item("DescArticolo") & ""
                DG.Rows(I - 1).Cells("DG_Quantita").Value = .Item("numero")

                Dim CELL As New DataGridViewCheckBoxCell
                CELL = CType(DG.Rows(I - 1).Cells("DG_Evaso"), DataGridViewCheckBoxCell)
                ' CBool turns the stored Evaso value into the check box state.
                CELL.Value = CBool(.Item("Evaso"))
                I += 1
            End With
        Loop
        ' Removes the spare row at index I-1, which in the 2-record example is row 2, leaving
        ' exactly one filled row per record.
        DG.Rows.RemoveAt(DG.Rows(I - 1).Index)

        RD.Close()
    End Sub


    ''' <summary>
    ''' Keeps the caller's connection in place of the one created at the field. No method shown
    ''' opens it, so it must already be open before any call.
    ''' </summary>
    Public Sub New(ByRef _Conn As System.Data.OleDb.OleDbConnection)
        Conn = _Conn

    End Sub
End Class
