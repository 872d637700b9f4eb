' Fills Windows Forms ListViews with web shopping-cart data and turns checked carts into invoices.
' The carts are header records in TestaCarrello, with line records in Carrello linked through
' RcodtestaCarrello. Every query runs on the single OleDbConnection handed to the constructor,
' which must already be open. The two listing pairs each read from the database or from a
' DataTable the caller already filled. ScaricaOrdine writes one invoice header per checked cart,
' then that cart's lines, then the stock movements, and CancellaOrdine removes a cart.
Imports System.Data.OleDb
Public Class CLS_OrdiniWeb


    ''' <summary>
    ''' Replaced by the constructor argument, so every method works on the caller's connection and
    ''' this class never opens or closes it.
    ''' </summary>
    Private ConMysql As New OleDbConnection

    ''' <summary>
    ''' Shows the lines of one cart: clears the ListView, builds four columns (description,
    ''' quantity, price, total) and adds one item per Carrello row whose RcodTestaCarrello matches.
    ''' If no row matches, only the headers remain.
    ''' </summary>
    Public Sub CaricalistaRighe(ByVal lst As ListView, ByVal RcodTestaCarrello As Long)

        ' imposta la riproduzione della tabella con al'origine delle colonne

        lst.View = View.Details
        ' Clearing columns and items first lets the same ListView be reloaded many times without
        ' piling up headers or stale rows.
        lst.Columns.Clear()
        lst.Items.Clear()

        ' definisce le intestazioni delle colonne
        lst.Columns.Add(My.Resources._CLS_OrdiniWeb.Descrizione, 200, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_OrdiniWeb.Quantita, 80, HorizontalAlignment.Right)
        lst.Columns.Add(My.Resources._CLS_OrdiniWeb.prezzo, 100, HorizontalAlignment.Right)
        lst.Columns.Add(My.Resources._CLS_OrdiniWeb.Totale, 100, HorizontalAlignment.Right)

        Dim cmd As New OleDbCommand
        cmd.CommandType = CommandType.Text
        strsql = "SELECT * FROM Carrello where RcodTestaCarrello=" & RcodTestaCarrello
        cmd.CommandText = strsql
        cmd.Connection = ConMysql
        Dim RDR2 As OleDbDataReader
        ' ExecuteReader throws if ConMysql is not open; the reader is opened before the Try, so a
        ' failure here leaves nothing to close.
        RDR2 = cmd.ExecuteReader()
        Try

        ' ciclo sul reader per accedere ai valori
        While RDR2.Read

            Dim elem As ListViewItem = lst.Items.Add(RDR2("Descrizione"))
            ' Concatenating with "" turns a DBNull field into an empty string, so a line with no
            ' quantity, price or total shows a blank cell.
            Dim sottolemento As ListViewItem.ListViewSubItem = elem.SubItems.Add(RDR2("Quantita") & "")
            sottolemento = elem.SubItems.Add(RDR2("prezzo") & "")
            sottolemento = elem.SubItems.Add(RDR2("Totale") & "")


        End While

        Finally
            ' Runs even when filling the ListView throws, so the reader never stays open on the
            ' shared connection and blocks its next command.
            RDR2.Close()
        End Try




    End Sub

    ''' <summary>
    ''' Same layout as CaricalistaRighe, but the rows come from a DataTable the caller has already
    ''' loaded. The table must have the columns Descrizione, Quantita, prezzo and Totale, or the
    ''' indexer throws an ArgumentException.
    ''' </summary>
    Public Sub CaricalistaRigheByDT(ByVal DT As DataTable, ByVal lst As ListView, ByVal RcodTestaCarrello As Long)

        Dim cmd As OleDbCommand

        ' imposta la riproduzione della tabella con al'origine delle colonne

        lst.View = View.Details
        lst.Columns.Clear()
        lst.Items.Clear()

        ' definisce le intestazioni delle colonne
        lst.Columns.Add(My.Resources._CLS_OrdiniWeb.Descrizione, 200, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_OrdiniWeb.Quantita, 80, HorizontalAlignment.Right)
        lst.Columns.Add(My.Resources._CLS_OrdiniWeb.prezzo, 100, HorizontalAlignment.Right)
        lst.Columns.Add(My.Resources._CLS_OrdiniWeb.Totale, 100, HorizontalAlignment.Right)


        ' Every row of DT is shown in table order, with no filtering on RcodTestaCarrello here.
        For i As Integer = 0 To DT.Rows.Count - 1
            Dim riga As DataRow = DT.Rows(i)

            Dim elem As ListViewItem = lst.Items.Add(riga("Descrizione"))
            Dim sottolemento As ListViewItem.ListViewSubItem = elem.SubItems.Add(riga("Quantita") & "")
            sottolemento = elem.SubItems.Add(riga("prezzo") & "")
            sottolemento = elem.SubItems.Add(riga("Totale") & "")
        Next

    End Sub
    ''' <summary>
    ''' Lists cart headers from a DataTable the caller has already loaded, one item per row. It also
    ''' sets the form caption. The table needs the columns CodtestaCarrello, Nominativo, Data and
    ''' TotaleGenerale.
    ''' </summary>
    Public Sub CaricaListaStampeBYDT(ByVal lst As ListView, dt As DataTable, ByVal FRM As Form, Optional ByVal TipoCarrello As String = "", Optional ByVal dataInizio As String = "", Optional dataFine As String = "")

        Dim cmd As OleDbCommand
        ' imposta la riproduzione della tabella con al'origine delle colonne

        lst.View = View.Details
        lst.Columns.Clear()

        ' The caption is set before any row is read, so it changes even when the table is empty.
        FRM.Text = My.Resources._CLS_OrdiniWeb.ListaStampe

        lst.Items.Clear()

        ' definisce le intestazioni delle colonne
        lst.Columns.Add(My.Resources._CLS_OrdiniWeb.Codice, 60, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_OrdiniWeb.Cliente, 150, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_OrdiniWeb.Data, 90, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_OrdiniWeb.TotCarrello, 100, HorizontalAlignment.Right)

        For i As Integer = 0 To dt.Rows.Count - 1
            Dim riga As DataRow = dt.Rows(i)

            Dim elem As ListViewItem = lst.Items.Add(riga("CodtestaCarrello"))
            Dim sottolemento As ListViewItem.ListViewSubItem = elem.SubItems.Add(riga("Nominativo") & "")
            sottolemento = elem.SubItems.Add(riga("Data") & "")

            ' A cart with no grand total shows 0 instead of a blank, unlike the name and date
            ' cells, which fall back to an empty string.
            sottolemento = elem.SubItems.Add(IIf(IsDBNull(riga("TotaleGenerale")), 0, riga("TotaleGenerale")))


        Next

        If Err.Number = 0 Then
        Else
        End If


    End Sub
    ''' <summary>
    ''' Queries cart headers joined to their customer and shows them in date order. The optional
    ''' arguments narrow the list by cart type and by a date range, and an empty string means no
    ''' filter.
    ''' </summary>
    Public Sub CaricaListaStampe(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal TipoCarrello As String = "", Optional ByVal dataInizio As String = "", Optional dataFine As String = "")


        Dim cmd As New OleDbCommand

        ' imposta la riproduzione della tabella con al'origine delle colonne

        lst.View = View.Details
        lst.Columns.Clear()

        FRM.Text = My.Resources._CLS_OrdiniWeb.ListaStampe

        lst.Items.Clear()

        ' definisce le intestazioni delle colonne
        lst.Columns.Add(My.Resources._CLS_OrdiniWeb.Codice, 60, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_OrdiniWeb.Cliente, 150, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_OrdiniWeb.Data, 90, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_OrdiniWeb.TotCarrello, 100, HorizontalAlignment.Right)

        cmd.CommandType = CommandType.Text
        ' The always-true "where 1=1" lets each optional filter be appended as " and ..." without
        ' checking whether it is the first condition.
        strsql = "SELECT * FROM TestaCarrello LEFT JOIN Anagrafiche ON TestaCarrello.RcodCliente = anagrafiche.CodAnagrafica where 1=1"
        If TipoCarrello <> "" Then
            ' OleDb binds "?" placeholders by position, not by the parameter name, so the
            ' parameters must be added in the same order their placeholders appear in the text.
            strsql = strsql & " and tipoCarrello = ?"
            cmd.Parameters.AddWithValue("@TipoCarrello", TipoCarrello)
        End If
        ' One date alone is enough to filter: the missing end falls back to a far-past or
        ' far-future bound. With only dataFine given, the condition becomes "from the earliest
        ' default up to dataFine", which in effect is an upper limit only.
        If dataInizio <> "" Or dataFine <> "" Then
            If dataInizio = "" Then dataInizio = "01/01/1000"
            If dataFine = "" Then dataFine = "31/12/3000"
            ' The dates travel as text and are converted to dates by cdate inside the query.
            strsql = strsql & " and data between cdate(?) and cdate(?)"
            cmd.Parameters.AddWithValue("@DataInizio", dataInizio)
            cmd.Parameters.AddWithValue("@DataFine", dataFine)

        End If
        strsql = strsql & " oRDER by data"
        cmd.CommandText = strsql
        cmd.Connection = ConMysql
        Dim RDR2 As OleDbDataReader
        RDR2 = cmd.ExecuteReader()
        ' With no matching carts, the reader is closed and the method returns, leaving only the
        ' column headers and the new caption.
        If Not RDR2.HasRows Then
            RDR2.Close()
            Exit Sub
        End If

        Do While RDR2.Read

            With RDR2

                Dim elem As ListViewItem = lst.Items.Add(RDR2("CodtestaCarrello"))
                Dim sottolemento As ListViewItem.ListViewSubItem = elem.SubItems.Add(RDR2("Nominativo") & "")
                sottolemento = elem.SubItems.Add(RDR2("Data") & "")

                ' A missing TotaleGenerale is shown as 0, the same as in CaricaListaStampeBYDT.
                sottolemento = elem.SubItems.Add(IIf(IsDBNull(RDR2("TotaleGenerale")), 0, RDR2("TotaleGenerale")))

            End With
        Loop

        ' Closing the reader frees ConMysql for the next command; OleDb allows only one open
        ' reader per connection.
        RDR2.Close()
        If Err.Number = 0 Then
        Else
        End If

    End Sub

    ''' <summary>
    ''' Turns every checked cart in LST into an invoice. The item text is the cart id. The cart
    ''' header and its customer are read, the customer is copied into Anagrafiche when Scaricato is
    ''' True, and then the invoice header, its lines and the stock unload are written in that order.
    ''' </summary>
    Public Sub ScaricaOrdine(ByRef LST As ListView)
        Dim codanagrafica As Long
        Dim testacarrello As Long
        Dim CODFATT As Integer
        Dim CLIENTE As CLS_Anagrafiche


        Dim CMD As OleDbCommand
        Dim DA As OleDbDataAdapter
        Dim strsql As String
        Dim Conn As New OleDbConnection

        Conn.ConnectionString = strConn
        Conn.Open()


        Dim Stamp As New CLS_Stampe

        Dim StampRighe As New CLS_StampeRighe

        ' One table is reused for both the header query and the lines query, and it is emptied
        ' between them. Fill adds missing columns, so after the first order the table holds the
        ' columns of both queries.
        Dim DTDocumentoTesta As New DataTable("Carrello")
        Dim Giac As New CLS_Giacenze
        Try
        'finche' ci sono ROWS
        For i As Integer = 0 To LST.Items.Count - 1
            ' Always 0: each header query is expected to return exactly one row. If the cart id is
            ' not found, reading row 0 throws IndexOutOfRangeException, and the Finally still
            ' closes the helper connections.
            Dim riga As Integer = 0

            If LST.Items(i).Checked = True Then
                ' The item text is converted implicitly to Integer, so a non-numeric text throws
                ' here.
                CODFATT = LST.Items.Item(i).Text
                'interrogo la testa ordine partendo dal suo ID
                strsql = "SELECT * FROM TestaCarrello,Clienti WHERE TestaCarrello.RcodCliente=Clienti.Cod_Cliente  AND codtestaCarrello = " & CODFATT
                CMD = New OleDbCommand(strsql, ConMysql)
                DA = New OleDbDataAdapter(CMD)
                'reperisco i dati del cliente 
                DA.Fill(DTDocumentoTesta)

                If DTDocumentoTesta.Rows.Item(riga).Item("Scaricato") = True Then
                    'qua inseriamo una nuova anagrafiche

                    CLIENTE = New CLS_Anagrafiche

                    With CLIENTE
                        .Nominativo = DTDocumentoTesta.Rows.Item(riga).Item("nominativo") & ""
                        .Cognome = DTDocumentoTesta.Rows.Item(riga).Item("Cognome") & ""
                        .Indirizzo = DTDocumentoTesta.Rows.Item(riga).Item("Indirizzo") & ""
                        .Cap = DTDocumentoTesta.Rows.Item(riga).Item("Cap") & ""
                        .Provincia = DTDocumentoTesta.Rows.Item(riga).Item("Provincia") & ""
                        .Email = DTDocumentoTesta.Rows.Item(riga).Item("Email") & ""
                        .Username = DTDocumentoTesta.Rows.Item(riga).Item("Username") & ""
                        .Password = DTDocumentoTesta.Rows.Item(riga).Item("Password") & ""
                        ' InserisciAnagrafica returns the new customer code, which then replaces
                        ' the web customer id as the invoice's RcodCliente.
                        codanagrafica = .InserisciAnagrafica
                        'aggiorno il cliente come Spostato
                        'appena inserito come nuova anagrafica app lo imposto come non 'iscrittoAnagrafica
                        strsql = "UPDATE Clienti set IscrittoWeb=false WHERE Cod_Cliente= " & DTDocumentoTesta.Rows.Item(riga).Item("Cod_Cliente")

                        CMD = New OleDbCommand(strsql, ConMysql)
                        CMD.ExecuteNonQuery()
                    End With
                    CLIENTE.ChiudiCOnnessione()
                    CLIENTE = Nothing
                Else
                    ' When Scaricato is not True, the customer id already stored on the cart is
                    ' used as is.
                    codanagrafica = DTDocumentoTesta.Rows.Item(riga).Item("RcodCliente") & ""
                End If

                With Stamp

                    .tipoStampa = "Fattura"
                    .RcodCliente = codanagrafica
                    .Data = DTDocumentoTesta.Rows.Item(riga).Item("Data") & ""
                    .TotaleFattura = IIf(IsDBNull(DTDocumentoTesta.Rows.Item(riga).Item("TotaleGenerale")), 0, DTDocumentoTesta.Rows.Item(riga).Item("TotaleGenerale"))
                    .TOTImponibile = IIf(IsDBNull(DTDocumentoTesta.Rows.Item(riga).Item("TotSpesa")), 0, DTDocumentoTesta.Rows.Item(riga).Item("TotSpesa"))
                    .SpeseSpedizione = IIf(IsDBNull(DTDocumentoTesta.Rows.Item(riga).Item("SpeseSpedizione")), 0, DTDocumentoTesta.Rows.Item(riga).Item("SpeseSpedizione"))
                    .UsoInterno = DTDocumentoTesta.Rows.Item(riga).Item("TipoSpedizione") & ""
                    .luogoDestinazione = DTDocumentoTesta.Rows.Item(riga).Item("luogoDestinazione") & ""

                    .Note = DTDocumentoTesta.Rows.Item(riga).Item("Richieste") & ""

                    ' The header must be written before its lines because InserisciFattura returns
                    ' the id that every line is stored under.
                    testacarrello = .InserisciFattura
                End With
                ' Without this Clear, the lines query would append after the header row, and the
                ' next order's header would not land at index 0.
                DTDocumentoTesta.Clear()


                'ora eseguo righe Carrello

                strsql = "SELECT * FROM Carrello where RcodtestaCarrello = " & CODFATT
                CMD = New OleDbCommand(strsql, ConMysql)
                DA = New OleDbDataAdapter(CMD)
                DA.Fill(DTDocumentoTesta)
                'reading data from table and write into new table
                For x As Integer = 0 To DTDocumentoTesta.Rows.Count - 1


                    With StampRighe
                        .RCOdArticolo = DTDocumentoTesta.Rows.Item(x).Item("RCOdArticolo") & ""
                        .Descrizione = DTDocumentoTesta.Rows.Item(x).Item("Descrizione") & ""
                        .Quantita = DTDocumentoTesta.Rows.Item(x).Item("Quantita") & ""
                        .Prezzo = DTDocumentoTesta.Rows.Item(x).Item("prezzo") & ""
                        .Importo = DTDocumentoTesta.Rows.Item(x).Item("Totale") & ""
                        .RcodTipologia = IIf(IsDBNull(DTDocumentoTesta.Rows.Item(x).Item("RcodTipologia")), 0, DTDocumentoTesta.Rows.Item(x).Item("RcodTipologia"))
                        .DescTipologia = DTDocumentoTesta.Rows.Item(x).Item("DescTipologia") & ""
                        ' Lines are numbered by their position in the query result, starting at 0,
                        ' in the order Fill returned them.
                        .NumRIga = x

                        StampRighe.InserisciRigheDocumento(testacarrello)

                        ' Each line lowers stock in MagazzinoScaricare by its quantity right after
                        ' the line is written. A failure partway leaves the earlier lines and
                        ' stock movements in place.
                        Giac.ScaricaGiacenza(.RCOdArticolo, .Descrizione, MagazzinoScaricare, .RcodTipologia, .Quantita)
                    End With
                Next
                ' Empties the table again so that the next checked order's header is the only row
                ' at index 0.
                DTDocumentoTesta.Clear()
            End If
        Next

        Finally
        ' The same helper objects are reused for every order, with their properties overwritten
        ' each time. Their connections are closed after all orders, or when processing stops early.
        Stamp.ChiudiConnessione()
        Stamp = Nothing


        StampRighe.ChiudiConnessione()
        StampRighe = Nothing

        Giac.ChiudiConnessione()
        Giac = Nothing
        Conn.Close()
        Conn = Nothing
        End Try



    End Sub

    ''' <summary>
    ''' Same invoice flow as the other overload, but it reads from tables the caller has already
    ''' loaded. DT row i must describe the cart shown by lst item i, and lst needs at least as many
    ''' items as DT has rows. The lines for each cart are picked out of DTrighe.
    ''' </summary>
    Public Sub ScaricaOrdine(lst As ListView, ByRef DT As DataTable, DTrighe As DataTable)
        Dim codanagrafica As Long
        Dim testacarrello As Long
        Dim CLIENTE As CLS_Anagrafiche
        Dim CODFATT As Integer


        Dim CMD As OleDbCommand

        Dim Conn As New OleDbConnection

        Conn.ConnectionString = strConn
        Conn.Open()


        Dim Stamp As New CLS_Stampe

        Dim StampRighe As New CLS_StampeRighe

        Dim Giac As New CLS_Giacenze
        Try
        'finche' ci sono ROWS
        For i As Integer = 0 To DT.Rows.Count - 1
            Dim riga As Integer = i

            ' Only the check mark decides whether row i is processed. The cart id still comes from
            ' the item text, while every other header value comes from DT.
            If lst.Items(i).Checked = True Then
                CODFATT = lst.Items.Item(i).Text

                If DT.Rows.Item(riga).Item("Scaricato") = True Then
                    'qua inseriamo una nuova anagrafiche

                    CLIENTE = New CLS_Anagrafiche

                    With CLIENTE
                        .Nominativo = DT.Rows.Item(riga).Item("nominativo") & ""
                        .Cognome = DT.Rows.Item(riga).Item("Cognome") & ""
                        .Indirizzo = DT.Rows.Item(riga).Item("Indirizzo") & ""
                        .Cap = DT.Rows.Item(riga).Item("Cap") & ""
                        .Provincia = DT.Rows.Item(riga).Item("Provincia") & ""
                        .Email = DT.Rows.Item(riga).Item("Email") & ""
                        .Username = DT.Rows.Item(riga).Item("Username") & ""
                        .Password = DT.Rows.Item(riga).Item("Password") & ""
                        codanagrafica = .InserisciAnagrafica
                        'aggiorno il cliente come Spostato
                        'appena inserito come nuova anagrafica app lo imposto come non 'iscrittoAnagrafica
                        strsql = "UPDATE Clienti set IscrittoWeb=false WHERE Cod_Cliente= " & DT.Rows.Item(riga).Item("Cod_Cliente")

                        CMD = New OleDbCommand(strsql, ConMysql)
                        CMD.ExecuteNonQuery()
                    End With
                    CLIENTE.ChiudiCOnnessione()
                    CLIENTE = Nothing
                Else
                    codanagrafica = DT.Rows.Item(riga).Item("RcodCliente") & ""
                End If

                With Stamp

                    .tipoStampa = "Fattura"
                    .RcodCliente = codanagrafica
                    .Data = DT.Rows.Item(riga).Item("Data") & ""
                    .TotaleFattura = IIf(IsDBNull(DT.Rows.Item(riga).Item("TotaleGenerale")), 0, DT.Rows.Item(riga).Item("TotaleGenerale"))
                    .TOTImponibile = IIf(IsDBNull(DT.Rows.Item(riga).Item("TotSpesa")), 0, DT.Rows.Item(riga).Item("TotSpesa"))
                    .SpeseSpedizione = IIf(IsDBNull(DT.Rows.Item(riga).Item("SpeseSpedizione")), 0, DT.Rows.Item(riga).Item("SpeseSpedizione"))
                    .UsoInterno = DT.Rows.Item(riga).Item("TipoSpedizione") & ""
                    .luogoDestinazione = DT.Rows.Item(riga).Item("luogoDestinazione") & ""

                    .Note = DT.Rows.Item(riga).Item("Richieste") & ""

                    testacarrello = .InserisciFattura
                End With

                'reading data from table and write into new table
                Dim nRiga As Integer = 0
                For x As Integer = 0 To DTrighe.Rows.Count - 1
                    ' Cart ids are compared as text, so the types of the two columns do not have
                    ' to match. For example, with DTrighe rows for carts 5, 7 and 5, cart 5 gets
                    ' the first and third rows and cart 7 gets the second.
                    If DTrighe.Rows.Item(x).Item("RcodtestaCarrello") & "" <> CODFATT & "" Then Continue For


                    With StampRighe
                        .RCOdArticolo = DTrighe.Rows.Item(x).Item("RCOdArticolo") & ""
                        .Descrizione = DTrighe.Rows.Item(x).Item("Descrizione") & ""
                        .Quantita = DTrighe.Rows.Item(x).Item("Quantita") & ""
                        .Prezzo = DTrighe.Rows.Item(x).Item("prezzo") & ""
                        .Importo = DTrighe.Rows.Item(x).Item("Totale") & ""
                        .RcodTipologia = IIf(IsDBNull(DTrighe.Rows.Item(x).Item("RcodTipologia")), 0, DTrighe.Rows.Item(x).Item("RcodTipologia"))
                        .DescTipologia = DTrighe.Rows.Item(x).Item("DescTipologia") & ""
                        .NumRIga = nRiga
                        nRiga += 1

                        StampRighe.InserisciRigheDocumento(testacarrello)

                        Giac.ScaricaGiacenza(.RCOdArticolo, .Descrizione, MagazzinoScaricare, .RcodTipologia, .Quantita)

                    End With
                Next

            End If
        Next
        ' The caller's header table is emptied only after every order has been processed. If an
        ' exception is thrown, it keeps its rows.
        DT.Clear()
        Finally
        Stamp.ChiudiConnessione()
        Stamp = Nothing


        StampRighe.ChiudiConnessione()
        StampRighe = Nothing

        Giac.ChiudiConnessione()
        Giac = Nothing
        Conn.Close()
        Conn = Nothing
        End Try



    End Sub



    ''' <summary>
    ''' Deletes a cart: its lines first, then its header, each by a separate command on ConMysql.
    ''' </summary>
    Public Sub CancellaOrdine(ByVal codtestaCarrello As Long)

        'tolgo righe carrello
        strsql = "DELETE  FROM Carrello WHERE RcodtestaCarrello = " & codtestaCarrello
        Dim CMD = New OleDbCommand(strsql, ConMysql)
        ' The lines go first so that no Carrello row is left pointing at a missing header, and so
        ' that a relation between the tables, if one is enforced, does not block the header
        ' delete.
        CMD.ExecuteNonQuery()
        'tolgo testaCarrello
        strsql = "DELETE  FROM TestaCarrello WHERE codtestaCarrello = " & codtestaCarrello
        CMD = New OleDbCommand(strsql, ConMysql)
        CMD.ExecuteNonQuery()


    End Sub

    ''' <summary>
    ''' The caller owns this connection, must open it before using any listing or unload method, and
    ''' is responsible for closing it.
    ''' </summary>
    Sub New(ByVal Conn As OleDbConnection)

        ConMysql = Conn


    End Sub


End Class
