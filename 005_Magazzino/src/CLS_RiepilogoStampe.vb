' Fills Windows Forms ListView controls with report rows read from an OleDb database, and marks
' checked documents as paid, all through one connection that the constructor creates and, by
' default, opens. Each list loader resets the list's columns and the form caption, then gets its
' SQL text. That text is either built inline or taken from a matching SQL builder function called
' with the same arguments. The loader runs it with a data reader and adds one ListViewItem per
' row, in the column order it has just created. The sales builders nest a filtered inner query as
' a derived table named tabella and wrap it in an aggregate query picked by the grouping name. The
' public movement flags must be set before the direct-sales builder is called, and
' ChiudiConnessione ends the connection's use.
Imports System.Data.OleDb
Public Class CLS_RiepilogoStampe
    ''' <summary>
    ''' Shared by every query and update in the class; it is created in New and opened there unless
    ''' Connetti is False, in which case it stays closed and the commands below cannot execute on
    ''' it.
    ''' </summary>
    Private myconnection As OleDbConnection
    ''' <summary>
    ''' Movement-type flags read only by SQLCaricaListaArticoliVendutiAVenditaDiretta; each one left
    ''' False adds a clause excluding that Movimento value, and since Boolean fields start False a
    ''' new instance excludes all six types until the caller sets some to True.
    ''' </summary>
    Public Scarico As Boolean
    Public Reso As Boolean
    Public Prova As Boolean
    Public ProvaResa As Boolean
    Public ProvaVenduta As Boolean
    Public ResoCompensato As Boolean
    ''' <summary>
    ''' Lists D.d.T documents that no Stampa row refers to through RcodDDT, optionally limited to a
    ''' date range given as text.
    ''' </summary>
    Public Sub CaricaListaDDTdaFatturare(ByVal lst As System.Windows.Forms.ListView, ByVal FRM As System.Windows.Forms.Form, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "")
        Dim mycommand As OleDbCommand
        Dim myreader As OleDbDataReader



        ' Columns are rebuilt on every call, and the reader loop below must add subitems in this
        ' same order: type, date, customer name, total, progressive number.
        With lst
            .View = View.Details
            .Columns.Clear()
            FRM.Text = "Lista D.d.T da Fatturare"
            .Items.Clear()
            .Columns.Add("TipoStampa", 95, HorizontalAlignment.Left)
            .Columns.Add("data", 95, HorizontalAlignment.Left)
            .Columns.Add("Cliente", 115, HorizontalAlignment.Right)
            .Columns.Add("TotaleFattura", 115, HorizontalAlignment.Right)
            .Columns.Add("Progressivo", 95, HorizontalAlignment.Right)

        End With

        Dim myItem As ListViewItem
        Dim mysubitem As ListViewItem.ListViewSubItem

        Dim strsql As String
        ' The subquery drops null RcodDDT values because a single null in a NOT IN list makes the
        ' test unknown for every row and the query would return nothing; the LEFT JOIN keeps
        ' documents whose customer has no Anagrafiche row, with an empty name.
        strsql = " SELECT Stampa.CoDdocumento, Stampa.RcodCliente,Progressivo, Stampa.data, Stampa.Riferimento,  Stampa.TipoStampa, Stampa.TotaleFattura, Stampa.RcodDDT, Anagrafiche.Nominativo FROM Stampa LEFT JOIN  Anagrafiche ON Stampa.RcodCliente = anagrafiche.CodAnagrafica WHERE (((Stampa.CoDdocumento) Not In  (select rcodddt from stampa where rcodddt is not null)) AND ((Stampa.TipoStampa)='D.d.T')) "

        ' Empty bounds become a very early and a very late date so the BETWEEN clause below can
        ' always be appended; cdate converts the text inside the database engine, so any bound
        ' passed in must be in a form it can read.
        If DataInizio = "" Then DataInizio = "01/01/1200"
        If DataFine = "" Then DataFine = "31/12/5000"


        ' Single quotes are doubled so each bound stays inside its quoted literal; BETWEEN
        ' includes both end dates.
        strsql = strsql & " AND Stampa.data between cdate('" & Replace(DataInizio, "'", "''") & "') and cdate('" & Replace(DataFine, "'", "''") & "')"

        mycommand = New OleDbCommand
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = strsql
        mycommand.Connection = myconnection


        ' Needs myconnection to be open; while the reader is open the connection is busy serving
        ' it.
        myreader = mycommand.ExecuteReader()

        While myreader.Read()
            ' Concatenating with an empty string turns each field, including a DBNull name from
            ' the left join, into text for the ListView.
            myItem = lst.Items.Add(myreader("TipoStampa") & "")
            mysubitem = myItem.SubItems.Add(myreader("data") & "")
            mysubitem = myItem.SubItems.Add(myreader("Nominativo") & "")
            mysubitem = myItem.SubItems.Add(myreader("TotaleFattura") & "")
            mysubitem = myItem.SubItems.Add(myreader("Progressivo") & "")


        End While

        ' Closing the reader here frees the shared connection for the next command.
        myreader.Close()

        ' If the VB Err object holds a nonzero number, it is raised again with a fixed source text
        ' before leaving.
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, _
                      "cls_documenti.caricalistadocumenti", _
                       Err.Description)

            Exit Sub
        End If

    End Sub
    Public Sub CaricaListaRiepilogoOrdiniAnagrafiche(ByVal lst As System.Windows.Forms.ListView, ByVal FRM As System.Windows.Forms.Form, Optional ByVal RcodCliente As Long = 0, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "", Optional ByVal RcodArticolo As Long = 0)

    End Sub

    ''' <summary>
    ''' Builds, without running it, the supplier delivery summary: the total quantity of each
    ''' article per supplier and load date, with optional supplier, article and date filters, where
    ''' a zero code means no filter on that code.
    ''' </summary>
    Function SQLcaricaListaRiepilogoForniture(Optional ByVal RcodFornitore As Long = 0, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "", Optional ByVal RcodArticolo As Long = 0) As String

        ' The RIGHT JOIN keeps load headers whose supplier is missing from Anagrafiche, giving a
        ' null Nominativo; WHERE 1 = 1 lets every optional filter below begin with and.
        strsql = "SELECT Anagrafiche.Nominativo, TestataCarico.DataCarico, Articoli.Descrizione,  Sum(RigheCarico.Quantita) AS SommaDiQuantita FROM Articoli INNER JOIN ((Anagrafiche  RIGHT JOIN TestataCarico ON Anagrafiche.CodAnagrafica = TestataCarico.RcodFornitore)  INNER JOIN RigheCarico ON TestataCarico.CodDocumento = RigheCarico.RcodCarico) ON  Articoli.CodArticolo = RigheCarico.RCodArticolo where 1 = 1 "

        ' Codes are Long values concatenated as plain numbers, so they need no quoting.
        If RcodFornitore <> 0 Then strsql = strsql & " and Anagrafiche.CodAnagrafica = " & RcodFornitore & " "

        If RcodArticolo <> 0 Then strsql = strsql & " and codarticolo =" & RcodArticolo & ""


        If DataInizio = "" Then DataInizio = "01/01/1200"
        If DataFine = "" Then DataFine = "31/12/5000"


        strsql = strsql & " and TestataCarico.DataCarico between cdate('" & Replace(DataInizio, "'", "''") & "') and cdate('" & Replace(DataFine, "'", "''") & "')"
        ' Every non-aggregated column selected is listed in GROUP BY, as an aggregate query
        ' requires; ordering by DataCarico lists loads by date, with rows of the same date in no
        ' set order.
        strsql = strsql & " GROUP BY Anagrafiche.Nominativo, TestataCarico.DataCarico, Articoli.Descrizione ORDER BY TestataCarico.DataCarico "

        Return strsql


    End Function


    ''' <summary>
    ''' Shows the supplier summary in lst and returns the SQL text it ran; the column names read in
    ''' the loop below must match the aliases produced by SQLcaricaListaRiepilogoForniture.
    ''' </summary>
    Function CaricaListaRiepilogoForniture(ByVal lst As System.Windows.Forms.ListView, ByVal FRM As System.Windows.Forms.Form, Optional ByVal RcodFornitore As Long = 0, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "", Optional ByVal RcodArticolo As Long = 0) As String
        Dim mycommand As OleDbCommand
        Dim myreader As OleDbDataReader
        Dim myItem As ListViewItem
        Dim mysubitem As ListViewItem.ListViewSubItem


        With lst
            .View = View.Details
            .Columns.Clear()
            FRM.Text = "Lista Articoli Venduti da Stampe"
            .Items.Clear()
            ' Headers follow the reader loop's order: supplier name, article description, load
            ' date, summed quantity.
            .Columns.Add("Fornitore", 125, HorizontalAlignment.Left)
            .Columns.Add("Articolo", 95, HorizontalAlignment.Left)
            .Columns.Add("data", 95, HorizontalAlignment.Left)
            .Columns.Add("Somma Quantita", 125, HorizontalAlignment.Left)
        End With


        Dim sqlstring As String

        sqlstring = SQLcaricaListaRiepilogoForniture(RcodFornitore, DataInizio, DataFine, RcodArticolo)

        mycommand = New OleDbCommand
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = sqlstring
        mycommand.Connection = myconnection


        myreader = mycommand.ExecuteReader()

        While myreader.Read()
            myItem = lst.Items.Add(myreader("Nominativo") & "")
            mysubitem = myItem.SubItems.Add(myreader("Descrizione") & "")
            mysubitem = myItem.SubItems.Add(myreader("DataCarico") & "")
            mysubitem = myItem.SubItems.Add(myreader("SommaDiQuantita") & "")


        End While

        myreader.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, _
                      "cls_documenti.caricalistadocumenti", _
                       Err.Description)

            ' Returns Nothing instead of the SQL text when Err holds an error.
            Return Nothing
        End If
        Return sqlstring
    End Function

    ''' <summary>
    ''' Builds the direct-sales statistics query: an inner select of article, sale date, movement
    ''' type and quantity, filtered by customer, article, date range and the movement flags, wrapped
    ''' as derived table tabella inside an outer aggregate chosen by Raggruppa.
    ''' </summary>
    Function SQLCaricaListaArticoliVendutiAVenditaDiretta(Optional ByVal RcodCliente As Long = 0, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "", Optional ByVal Raggruppa As String = "", Optional ByVal RcodArticolo As Long = 0) As String

        ' The opening bracket is closed by the ]. AS tabella suffix added to StrTab, the bracketed
        ' derived-table form this SQL dialect accepts; datavendita is renamed data so every outer
        ' query can use tabella.data.
        strsql = "[ SELECT Articoli.Descrizione,datavendita as data, RigheSCarico.Movimento, RigheSCarico.Quantita " & _
        " FROM TestataSCarico INNER JOIN (Articoli INNER JOIN RigheSCarico ON  Articoli.CodArticolo = RigheSCarico.RcodArticolo) ON TestataSCarico.CodDocumento  = RigheSCarico.RcodDocumento  " & _
        " WHERE 1 = 1 "

        ' A zero customer or article code leaves that filter out.
        If RcodCliente <> 0 Then strsql = strsql & " and TestataSCarico.RcodCLiente = " & RcodCliente & " "

        If RcodArticolo <> 0 Then strsql = strsql & " and codArticolo  = " & RcodArticolo & " "

        If DataInizio = "" Then DataInizio = "01/01/1200"
        If DataFine = "" Then DataFine = "31/12/5000"
        strsql = strsql & " and datavendita between cdate('" & Replace(DataInizio, "'", "''") & "') and cdate('" & Replace(DataFine, "'", "''") & "')"


        ' Each flag that is False adds one exclusion against the text held in the form's
        ' resources; for example, with only Scarico and Reso True, four clauses are added, and
        ' rows whose Movimento is Scarico, Reso or any value outside the six strings are kept.
        If Prova = False Then strsql = strsql & " and Movimento<> '" & My.Resources._FRM_VenditaDiretta.Prova & "'"
        If ProvaResa = False Then strsql = strsql & " and Movimento <> '" & My.Resources._FRM_VenditaDiretta.ProvaResa & "'"
        If ProvaVenduta = False Then strsql = strsql & " and Movimento <> '" & My.Resources._FRM_VenditaDiretta.ProvaVenduta & "'"
        If Reso = False Then strsql = strsql & " and Movimento <> '" & My.Resources._FRM_VenditaDiretta.Reso & "'"
        If ResoCompensato = False Then strsql = strsql & " and Movimento <> '" & My.Resources._FRM_VenditaDiretta.ResoCompensato & "'"
        If Scarico = False Then strsql = strsql & " and Movimento <> '" & My.Resources._FRM_VenditaDiretta.Scarico & "'"


        Dim StrTab As String

        ' StrTab is the whole filtered inner query plus its alias, reused unchanged as the FROM
        ' source in every grouping below.
        StrTab = strsql & " ]. AS tabella "

        ' Raggruppa must equal one of the five case names exactly; with any other value no case
        ' runs, and strsql is returned as it stands after the filters, still with its opening
        ' bracket and no alias.
        Select Case Raggruppa
            Case "Giorno"
                ' Groups per article, day and distinct quantity, so one day can give several rows
                ' for the same article, one per quantity; the Long Date text is displayed, while
                ' the zero-padded yyyymmdd text is what gives chronological order.
                strsql = " SELECT DISTINCTROW tabella.Descrizione, Format$([tabella].[data],'Long Date') AS " & _
        " [data], tabella.Quantita, Sum(tabella.Quantita) AS [Sommaquantita], " & _
        " Avg(tabella.Quantita) AS [Mediaquantita], Min(tabella.Quantita) AS [Minquantita], " & _
        " Max(tabella.Quantita) AS [MaxQuantita], Count(*) AS [Conteggio]" & _
        " FROM " & StrTab & _
        " GROUP BY tabella.Descrizione, Format$([tabella].[data],'Long Date'), tabella.Quantita, Format$([tabella].[data],'yyyymmdd') " & _
        " ORDER BY Format$([tabella].[data],'yyyymmdd')"


            Case "Mese"

                ' The month label is text that would sort alphabetically, so grouping and ordering
                ' also use Year*12 + month - 1; for year Y, December gives Y*12+11 and the next
                ' January gives (Y+1)*12+0, one higher.
                strsql = "SELECT DISTINCTROW tabella.Descrizione, Format$([tabella].[data],'mmmm yyyy') AS " & _
            " [data], Sum(tabella.Quantita) AS [Sommaquantita], Avg(tabella.Quantita)  AS [Mediaquantita], Min(tabella.Quantita) AS [Minquantita], Max(tabella.Quantita) " & _
            " AS [MaxQuantita], Count(*) AS [Conteggio]" & _
            " FROM " & StrTab & _
            " GROUP BY tabella.Descrizione, Format$([tabella].[data],'mmmm yyyy'), " & _
            " Year([tabella].[data])*12+DatePart('m',[tabella].[data])-1 " & _
            " ORDER BY Year([tabella].[data])*12+DatePart('m',[tabella].[data])-1"

            Case "Data"
                ' Like Giorno, it groups by date and quantity, but it shows the raw date value and
                ' orders by it directly.
                strsql = "SELECT DISTINCTROW tabella.Descrizione, tabella.data, tabella.Quantita, Sum(tabella.Quantita) " & _
                    " AS [Sommaquantita], Avg(tabella.Quantita) AS [Mediaquantita], Min(tabella.Quantita) AS " & _
                    " [Minquantita], " & _
                    "Max(tabella.Quantita) AS [MaxQuantita], " & _
                    "Count(*) " & _
                    "AS [Conteggio] " & _
                    " FROM " & StrTab & _
                    " GROUP BY tabella.Descrizione, tabella.data, tabella.Quantita" & _
                    " ORDER BY tabella.data "


            Case "Trimestre"

                ' The backslash makes T a literal in the format, so the quarter number prints
                ' after it; the key Year*4 + quarter - 1 orders quarters across years, e.g.
                ' quarter 4 of year Y is Y*4+3 and quarter 1 of Y+1 is Y*4+4.
                strsql = "SELECT DISTINCTROW Tabella.Descrizione, " & _
                                        " Format$([Tabella].[data],'\Tq yyyy') " & _
                                        " AS [data], Sum(Tabella.Quantita) AS [Sommaquantita], Avg(Tabella.Quantita) AS " & _
                                        " [Mediaquantita], Min(Tabella.Quantita) AS [Minquantita], Max(Tabella.Quantita) AS " & _
                                        " [MaxQuantita], Count(*)" & _
                                        " AS [Conteggio]" & _
                                        " FROM " & StrTab & _
                                        " GROUP BY Tabella.Descrizione, " & _
                                        " Format$([Tabella].[data],'\Tq yyyy')," & _
                                        " Year([Tabella].[data])*4+DatePart('q',[Tabella].[data])-1 " & _
                                 " ORDER BY Year([Tabella].[data])*4+DatePart('q',[Tabella].[data])-1"

            Case "Anno"

                ' Groups by the four-digit year label and orders by the numeric year from the same
                ' date.
                strsql = "SELECT DISTINCTROW Tabella.Descrizione, Format$([Tabella].[data],'yyyy') " & _
                " AS [data], Sum(Tabella.Quantita) AS [Sommaquantita], Avg(Tabella.Quantita) AS " & _
                " [Mediaquantita], Min(Tabella.Quantita) AS [Minquantita], Max(Tabella.Quantita) AS " & _
                "  [MaxQuantita], Count(*) AS [Conteggio] " & _
                " FROM " & StrTab & _
                " GROUP BY tabella.Descrizione, " & _
                " Format$([Tabella].[data],'yyyy') " & _
                " , Year([Tabella].[data]) ORDER BY Year([Tabella].[data])"


        End Select

        Return strsql

    End Function

    ''' <summary>
    ''' Shows the direct-sales statistics in lst, taking its SQL from
    ''' SQLCaricaListaArticoliVendutiAVenditaDiretta, so the movement flags currently set on this
    ''' instance decide which movements are counted.
    ''' </summary>
    Sub CaricaListaArticoliVendutiAVenditaDiretta(ByVal lst As System.Windows.Forms.ListView, ByVal FRM As System.Windows.Forms.Form, Optional ByVal RcodCliente As Long = 0, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "", Optional ByVal Raggruppa As String = "", Optional ByVal RcodArticolo As Long = 0)
        Dim mycommand As OleDbCommand
        Dim myreader As OleDbDataReader


        With lst
            .View = View.Details
            .Columns.Clear()
            FRM.Text = "Lista Articoli Venduti da Stampe"
            .Items.Clear()
            ' The seven headers match the aliases read below; the Giorno and Data queries also
            ' select Quantita, which is not shown.
            .Columns.Add("Articolo", 135, HorizontalAlignment.Left)
            .Columns.Add("data", 115, HorizontalAlignment.Right)
            .Columns.Add("Somma ", 45, HorizontalAlignment.Right)
            .Columns.Add("Media", 45, HorizontalAlignment.Right)
            .Columns.Add("Min.", 45, HorizontalAlignment.Left)
            .Columns.Add("Max.", 45, HorizontalAlignment.Left)
            .Columns.Add("Conteggio", 90, HorizontalAlignment.Right)
        End With

        Dim StrSql As String
        ' An empty Raggruppa is passed through as is and matches no grouping case in the builder.
        StrSql = SQLCaricaListaArticoliVendutiAVenditaDiretta(RcodCliente, DataInizio, DataFine, Raggruppa, RcodArticolo)

        mycommand = New OleDbCommand
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = StrSql
        mycommand.Connection = myconnection

        Dim myItem As ListViewItem
        Dim mysubitem As ListViewItem.ListViewSubItem


        myreader = mycommand.ExecuteReader()

        While myreader.Read()
            myItem = lst.Items.Add(myreader("Descrizione") & "")
            ' The date is concatenated with an empty string first, so a DBNull date already
            ' arrives as empty text.
            mysubitem = myItem.SubItems.Add(IIf(IsDBNull(myreader("data") & ""), "", myreader("data") & ""))
            mysubitem = myItem.SubItems.Add(myreader("Sommaquantita") & "")
            ' IIf turns a DBNull into an empty string; because IIf evaluates both branches before
            ' choosing, the field is read twice.
            mysubitem = myItem.SubItems.Add(IIf(IsDBNull(myreader("Mediaquantita")), "", myreader("Mediaquantita")))
            mysubitem = myItem.SubItems.Add(myreader("Minquantita") & "")
            mysubitem = myItem.SubItems.Add(IIf(IsDBNull(myreader("MaxQuantita")), "", myreader("MaxQuantita")))
            mysubitem = myItem.SubItems.Add(IIf(IsDBNull(myreader("Conteggio")), "", myreader("Conteggio")))

        End While

        myreader.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, _
                      "cls_documenti.caricalistadocumenti", _
                       Err.Description)

            Exit Sub
        End If

    End Sub


    ''' <summary>
    ''' Builds the same five groupings as the direct-sales builder, but over printed documents; the
    ''' inner query joins Stampa to its RigheDocumento lines and filters by document type, customer,
    ''' article and date range, and the movement flags are not read.
    ''' </summary>
    Function SQLCaricaListaArticoliVenduti(Optional ByVal TipoStampa As String = "", Optional ByVal RcodCliente As Long = 0, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "", Optional ByVal Raggruppa As String = "", Optional ByVal RcodArticolo As Long = 0) As String

        Dim StrTab As String

        ' The LEFT JOIN to Articoli keeps lines with no matching article, whose null Descrizione
        ' then forms its own group.
        StrTab = " [SELECT Articoli.Descrizione, " & _
         " Stampa.data, " & _
         " RigheDocumento.Quantita" & _
         " FROM Stampa INNER JOIN (RigheDocumento LEFT JOIN " & _
         " Articoli ON RigheDocumento.RcodArticolo  = Articoli.CodArticolo) ON " & _
         " Stampa.CoDdocumento = RigheDocumento.RCoDdocumento" & _
         " where 1 = 1 "

        ' An empty TipoStampa includes every document type; otherwise the text is quoted with its
        ' single quotes doubled.
        If TipoStampa <> "" Then StrTab = StrTab & " and Tipostampa = '" & Replace(TipoStampa, "'", "''") & "'"
        If RcodCliente <> 0 Then StrTab = StrTab & " and Stampa.RcodCliente = " & RcodCliente & " "

        If RcodArticolo <> 0 Then StrTab = StrTab & " and codArticolo  = " & RcodArticolo & " "

        If DataInizio = "" Then DataInizio = "01/01/1200"
        If DataFine = "" Then DataFine = "31/12/5000"


        ' The alias is appended here, so StrTab already ends with ]. AS tabella when the outer
        ' queries embed it.
        StrTab = StrTab & " and stampa.data between cdate(' " & Replace(DataInizio, "'", "''") & "') and cdate('" & Replace(DataFine, "'", "''") & "') ]. AS tabella"


        ' Reset so that a Raggruppa value matching no case returns an empty string.
        strsql = ""
        Select Case Raggruppa
            Case "Giorno"
                strsql = " SELECT DISTINCTROW tabella.Descrizione, Format$([tabella].[data],'Long Date') AS " & _
        " [data], tabella.Quantita, Sum(tabella.Quantita) AS [Sommaquantita], " & _
        " Avg(tabella.Quantita) AS [Mediaquantita], Min(tabella.Quantita) AS [Minquantita], " & _
        " Max(tabella.Quantita) AS [MaxQuantita], Count(*) AS [Conteggio]" & _
        " FROM " & StrTab & _
        " GROUP BY tabella.Descrizione, Format$([tabella].[data],'Long Date'), tabella.Quantita, Format$([tabella].[data],'yyyymmdd') " & _
        " ORDER BY Format$([tabella].[data],'yyyymmdd')"


            Case "Mese"

                strsql = "SELECT DISTINCTROW tabella.Descrizione, Format$([tabella].[data],'mmmm yyyy') AS " & _
            " [data], Sum(tabella.Quantita) AS [Sommaquantita], Avg(tabella.Quantita)  AS [Mediaquantita], Min(tabella.Quantita) AS [Minquantita], Max(tabella.Quantita) " & _
            " AS [MaxQuantita], Count(*) AS [Conteggio]" & _
            " FROM " & StrTab & _
            " GROUP BY tabella.Descrizione, Format$([tabella].[data],'mmmm yyyy'), " & _
            " Year([tabella].[data])*12+DatePart('m',[tabella].[data])-1 " & _
            " ORDER BY Year([tabella].[data])*12+DatePart('m',[tabella].[data])-1"

            Case "Data"
                strsql = "SELECT DISTINCTROW tabella.Descrizione, tabella.data, tabella.Quantita, Sum(tabella.Quantita) " & _
                    " AS [Sommaquantita], Avg(tabella.Quantita) AS [Mediaquantita], Min(tabella.Quantita) AS " & _
                    " [Minquantita], " & _
                    "Max(tabella.Quantita) AS [MaxQuantita], " & _
                    "Count(*) " & _
                    "AS [Conteggio] " & _
                    " FROM " & StrTab & _
                    " GROUP BY tabella.Descrizione, tabella.data, tabella.Quantita" & _
                    " ORDER BY tabella.data "


            Case "Trimestre"

                strsql = "SELECT DISTINCTROW Tabella.Descrizione, " & _
                                        " Format$([Tabella].[data],'\Tq yyyy') " & _
                                        " AS [data], Sum(Tabella.Quantita) AS [Sommaquantita], Avg(Tabella.Quantita) AS " & _
                                        " [Mediaquantita], Min(Tabella.Quantita) AS [Minquantita], Max(Tabella.Quantita) AS " & _
                                        " [MaxQuantita], Count(*)" & _
                                        " AS [Conteggio]" & _
                                        " FROM " & StrTab & _
                                        " GROUP BY Tabella.Descrizione, " & _
                                        " Format$([Tabella].[data],'\Tq yyyy')," & _
                                        " Year([Tabella].[data])*4+DatePart('q',[Tabella].[data])-1 " & _
                                 " ORDER BY Year([Tabella].[data])*4+DatePart('q',[Tabella].[data])-1"

            Case "Anno"

                strsql = "SELECT DISTINCTROW Tabella.Descrizione, Format$([Tabella].[data],'yyyy') " & _
                " AS [data], Sum(Tabella.Quantita) AS [Sommaquantita], Avg(Tabella.Quantita) AS " & _
                " [Mediaquantita], Min(Tabella.Quantita) AS [Minquantita], Max(Tabella.Quantita) AS " & _
                "  [MaxQuantita], Count(*) AS [Conteggio] " & _
                " FROM " & StrTab & _
                " GROUP BY tabella.Descrizione, " & _
                " Format$([Tabella].[data],'yyyy') " & _
                " , Year([Tabella].[data]) ORDER BY Year([Tabella].[data])"


        End Select

        Return strsql

    End Function

    ''' <summary>
    ''' Shows the printed-document statistics in lst using SQL from SQLCaricaListaArticoliVenduti; a
    ''' non-empty TipoStampa limits the lines to one document type.
    ''' </summary>
    Sub CaricaListaArticoliVenduti(ByVal lst As System.Windows.Forms.ListView, ByVal FRM As System.Windows.Forms.Form, Optional ByVal TipoStampa As String = "", Optional ByVal RcodCliente As Long = 0, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "", Optional ByVal Raggruppa As String = "", Optional ByVal RcodArticolo As Long = 0)
        Dim mycommand As OleDbCommand
        Dim myreader As OleDbDataReader


        With lst
            .View = View.Details
            .Columns.Clear()
            FRM.Text = "Somma Articoli Venduti da Stampe   "
            .Items.Clear()
            .Columns.Add("Articolo", 135, HorizontalAlignment.Left)
            .Columns.Add("data", 115, HorizontalAlignment.Right)
            .Columns.Add("Somma ", 45, HorizontalAlignment.Right)
            .Columns.Add("Media", 45, HorizontalAlignment.Right)
            .Columns.Add("Min.", 45, HorizontalAlignment.Left)
            .Columns.Add("Max.", 45, HorizontalAlignment.Left)
            .Columns.Add("Conteggio", 90, HorizontalAlignment.Right)
        End With

        Dim StrSql As String
        StrSql = SQLCaricaListaArticoliVenduti(TipoStampa, RcodCliente, DataInizio, DataFine, Raggruppa, RcodArticolo)

        mycommand = New OleDbCommand
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = StrSql
        mycommand.Connection = myconnection

        Dim myItem As ListViewItem
        Dim mysubitem As ListViewItem.ListViewSubItem


        myreader = mycommand.ExecuteReader()

        While myreader.Read()
            myItem = lst.Items.Add(myreader("Descrizione") & "")
            mysubitem = myItem.SubItems.Add(IIf(IsDBNull(myreader("data") & ""), "", myreader("data") & ""))
            mysubitem = myItem.SubItems.Add(myreader("Sommaquantita") & "")
            mysubitem = myItem.SubItems.Add(IIf(IsDBNull(myreader("Mediaquantita")), "", myreader("Mediaquantita")))
            mysubitem = myItem.SubItems.Add(myreader("Minquantita") & "")
            mysubitem = myItem.SubItems.Add(IIf(IsDBNull(myreader("MaxQuantita")), "", myreader("MaxQuantita")))
            mysubitem = myItem.SubItems.Add(IIf(IsDBNull(myreader("Conteggio")), "", myreader("Conteggio")))

        End While

        myreader.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, _
                      "cls_documenti.caricalistadocumenti", _
                       Err.Description)

            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Marks every checked document in lst as paid with a single UPDATE, reading the document code
    ''' from SubItems(1), which in the list filled by CaricaListaDocumentiDaPagare is the hidden
    ''' CodDocumento column.
    ''' </summary>
    Sub SalvaDocumentiPagati(ByVal lst As System.Windows.Forms.ListView)
        Dim strDocumenti As String

        ' strDocumenti starts as Nothing, which the & operator treats as empty; CLng throws if a
        ' checked row's code text is not numeric. Example: checked codes 12 and 40 build 12,40,
        ' before trimming.
        For i As Integer = 0 To lst.Items.Count - 1
            If lst.Items(i).Checked = True Then
                strDocumenti = strDocumenti & CLng(lst.Items(i).SubItems(1).Text) & ","
            End If
        Next

        ' Nothing compares equal to an empty string in VB, so with no checked rows the method ends
        ' without touching the database.
        If strDocumenti = "" Then
            Exit Sub
        End If

        ' Drops the trailing comma, so 12,40, becomes 12,40 for the IN list.
        strDocumenti = Mid(strDocumenti, 1, Len(strDocumenti) - 1)

        strsql = "update stampa set pagato = true where codDocumento in (" & strDocumenti & ") "

        Dim mycommand As OleDbCommand
        mycommand = New OleDbCommand(strsql, myconnection)


        mycommand.ExecuteNonQuery()


    End Sub
    ''' <summary>
    ''' Runs the same loop and the same UPDATE as SalvaDocumentiPagati, setting pagato to true for
    ''' the code in SubItems(1) of every checked row.
    ''' </summary>
    Sub SalvaDocumentiDaPagare(ByVal lst As System.Windows.Forms.ListView)
        Dim strDocumenti As String

        For i As Integer = 0 To lst.Items.Count - 1
            If lst.Items(i).Checked = True Then
                strDocumenti = strDocumenti & CLng(lst.Items(i).SubItems(1).Text) & ","
            End If
        Next

        If strDocumenti = "" Then
            Exit Sub
        End If


        strDocumenti = Mid(strDocumenti, 1, Len(strDocumenti) - 1)

        strsql = "Update stampa set pagato = true where codDocumento in (" & strDocumenti & ") "

        Dim mycommand As OleDbCommand
        mycommand = New OleDbCommand(strsql, myconnection)


        mycommand.ExecuteNonQuery()


    End Sub

    ''' <summary>
    ''' Lists Stampa documents whose pagato flag is false, optionally filtered by document type,
    ''' customer code and date range and ordered by date; the item layout built here is the one the
    ''' save methods read.
    ''' </summary>
    Sub CaricaListaDocumentiDaPagare(ByVal lst As System.Windows.Forms.ListView, ByVal FRM As System.Windows.Forms.Form, Optional ByVal TipoStampa As String = "", Optional ByVal CodCliente As Long = 0, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "")
        Dim mycommand As OleDbCommand
        Dim myreader As OleDbDataReader


        With lst
            .View = View.Details
            .Columns.Clear()
            FRM.Text = "Lista Documenti da Pagare"
            .Items.Clear()
            .Columns.Add("TipoStampa", 95, HorizontalAlignment.Left)
            ' Zero width hides the document code from the user while keeping it as SubItems(1) for
            ' the save methods; moving or removing this column changes what they read.
            .Columns.Add("CodDocumento", 0, HorizontalAlignment.Left)
            .Columns.Add("data", 95, HorizontalAlignment.Left)
            .Columns.Add("Cliente", 115, HorizontalAlignment.Right)
            .Columns.Add("Totale", 115, HorizontalAlignment.Right)
            .Columns.Add("Progressivo", 95, HorizontalAlignment.Right)

        End With

        Dim myItem As ListViewItem
        Dim mysubitem As ListViewItem.ListViewSubItem

        Dim strsql As String
        strsql = " SELECT Stampa.CoDdocumento, Stampa.RcodCliente,Progressivo, Stampa.data, Stampa.Riferimento,  Stampa.TipoStampa, Stampa.TotaleFattura, Stampa.RcodDDT, Anagrafiche.Nominativo FROM Stampa LEFT JOIN  Anagrafiche ON Stampa.RcodCliente = anagrafiche.CodAnagrafica where stampa.pagato = false"

        If TipoStampa <> "" Then strsql = strsql & " and Tipostampa = '" & Replace(TipoStampa, "'", "''") & "'"

        ' A zero customer code leaves the customer filter out.
        If CodCliente <> 0 Then strsql = strsql & " and RcodCliente = " & CodCliente & " "

        If DataInizio = "" Then DataInizio = "01/01/1200"
        If DataFine = "" Then DataFine = "31/12/5000"
        strsql = strsql & " AND Stampa.data between cdate('" & Replace(DataInizio, "'", "''") & "') and cdate('" & Replace(DataFine, "'", "''") & "')"
        strsql = strsql & " Order by Data"
        mycommand = New OleDbCommand
        mycommand.CommandType = CommandType.Text
        mycommand.CommandText = strsql
        mycommand.Connection = myconnection

        myreader = mycommand.ExecuteReader()

        While myreader.Read()
            myItem = lst.Items.Add(myreader("TipoStampa") & "")
            ' The code is added first among the subitems so it lands at SubItems(1), behind the
            ' type text.
            mysubitem = myItem.SubItems.Add(myreader("CoDdocumento") & "")
            mysubitem = myItem.SubItems.Add(myreader("data") & "")
            mysubitem = myItem.SubItems.Add(myreader("Nominativo") & "")
            mysubitem = myItem.SubItems.Add(myreader("TotaleFattura") & "")
            mysubitem = myItem.SubItems.Add(myreader("Progressivo") & "")

        End While

        myreader.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, _
                      "cls_documenti.caricalistadocumenti", _
                       Err.Description)

            Exit Sub
        End If

    End Sub
    ''' <summary>
    ''' Creates the shared connection from strConn and opens it unless Connetti is False; every
    ''' loader and save method runs its command on this connection.
    ''' </summary>
    Public Sub New(Optional ByVal Connetti As Boolean = True)
        ' stringa di connessione letta nel modulo
        myconnection = New OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        If Connetti = True Then
            myconnection.Open()
        End If
    End Sub
    ''' <summary>
    ''' Closes the shared connection; commands run by this instance afterwards fail while it stays
    ''' closed.
    ''' </summary>
    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub

End Class
