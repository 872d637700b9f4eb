' Reads, inserts, updates and deletes supply rows in the Forniture table, which links an article
' to a supplier with price, discount, VAT, total, notes, code and warehouse. The constructor opens
' one OleDb connection that every method uses, and ChiudiConnessione closes it, so create the
' object, call its methods, then close. The three list methods fill a ListView from a join of
' Forniture with Articoli, Anagrafiche and Magazzino, and filter on article, supplier or code when
' given. CercaForunitura copies one supply into the public fields, and
' InserisciComeFornitoreDiArticolo and ModificaFornitura write those fields back as SQL built by
' string concatenation.
Imports System.Data
Imports System.Data.OleDb

Public Class CLS_Forniture
    ''' <summary>
    ''' Opened in New and used by every query here; the readers opened on it are closed before each
    ''' method returns so the next command can run.
    ''' </summary>
    Dim myconnection As OleDbConnection
    ''' <summary>
    ''' These public fields hold the current supply: CercaForunitura fills them, and the insert and
    ''' update methods read them, treating 0 or "" as no value.
    ''' </summary>
    Public Prezzo As Double
    Public Sconto As Double
    Public IVa As Double
    Public RcodMagazzino As Long
    Public NoteFornitura As String
    Public Totale As Double
    Public CodArticolo As Long
    Public CodFornitore As Long
    Public Fornitore As String
    Public Articolo As String
    Public Magazzino As String
    Public Codice As String
    ''' <summary>
    ''' Rebuilds lst as a detail grid of supplies, one row per Forniture record, with the supply id
    ''' as the text of each row's first column; a zero or empty filter argument means that filter is
    ''' not applied.
    ''' </summary>
    Public Sub CaricaListaForniture(ByVal lst As ListView, ByVal frm As Form, Optional ByVal COdArticolo As Long = 0, Optional ByVal CodFornitore As Long = 0, Optional ByVal codiceArticolo As String = "")
        Dim itmX As ListViewItem
        Dim str As ListViewItem.ListViewSubItem
        'dichiaro
        lst.View = View.Details
        ' Columns and items are cleared first so repeated calls rebuild the grid rather than
        ' append to it.
        lst.Columns.Clear()
        lst.Items.Clear()
        frm.Text = My.Resources._CLS_Forniture.ListaFornitoriAggiuntivi

        'aggiungo le colonne che mi servono
        lst.Columns.Add(My.Resources._CLS_Forniture.CodFOrnitura, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Codicearticolo, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.CodiceFornitore, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Fornitore, 120, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Articolo, 100, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Codice, 70, HorizontalAlignment.Left)

        lst.Columns.Add(My.Resources._CLS_Forniture.Prezzo, 60, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Iva, 60, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Totale, 60, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Magazzino, 70, HorizontalAlignment.Left)
        strsql = "  SELECT COdFOrnitura,RCodArticolo,CodFornitore," &
                "Magazzino.Descrizione as MagDesc, Anagrafiche.nominativo, Forniture.Prezzo, " &
" Forniture.sconto, Forniture.iva, Forniture.NoteFornitura, Forniture.Totale, " &
" Articoli.Descrizione as ArtDesc" &
" FROM Magazzino RIGHT JOIN (Anagrafiche INNER JOIN " &
" (Articoli INNER JOIN Forniture ON Articoli.CodArticolo = Forniture.RCodArticolo) " &
" ON Anagrafiche.codfornitore = Forniture.RCodFornitore) ON Magazzino.CodMagazzino " &
" = Forniture.RCOdMagazzino where 1 = 1 "

        ' The RIGHT JOIN from Magazzino keeps supplies that have no matching warehouse, so MagDesc
        ' can be Null; "where 1 = 1" lets each filter below start with " and".
        strsql = " SELECT COdFOrnitura,codice,RCodArticolo,Forniture.RcodFornitore," &
                "Magazzino.Descrizione as MagDesc, Anagrafiche.nominativo, Forniture.Prezzo, " &
" Forniture.sconto, Forniture.iva, Forniture.NoteFornitura, Forniture.Totale, " &
" Articoli.Descrizione as ArtDesc" &
" FROM Magazzino RIGHT JOIN (Anagrafiche INNER JOIN " &
" (Articoli INNER JOIN Forniture ON Articoli.CodArticolo = Forniture.RCodArticolo) " &
" ON  Anagrafiche.codAnagrafica = Forniture.RCodFornitore) ON Magazzino.CodMagazzino " &
" =  Forniture.RCOdMagazzino where 1 = 1  "

        ' Example: COdArticolo = 7, CodFornitore = 0 and codiceArticolo = "O'K" append " and
        ' codarticolo =7 and codice ='O''K'", and the supplier filter is skipped.
        If COdArticolo <> 0 Then
            strsql = strsql & " and codarticolo =" & COdArticolo
        End If
        If CodFornitore <> 0 Then
            strsql = strsql & " and CodFornitore =" & CodFornitore
        End If
        If codiceArticolo <> "" Then
            ' Doubling each single quote keeps a quote inside the code from ending the SQL string
            ' literal.
            strsql = strsql & " and codice ='" & Replace(codiceArticolo, "'", "''") & "'"
        End If

        Dim m_data As New OleDbCommand()
        m_data.CommandType = CommandType.Text
        m_data.CommandText = strsql
        m_data.Connection = myconnection
        ' The reader needs the connection that the constructor opened.
        Dim mydata As OleDbDataReader = m_data.ExecuteReader
        Do While mydata.Read
            With mydata
                itmX = lst.Items.Add(mydata("COdFOrnitura"))
                ' IIf maps a Null id or amount to 0, and the & "" on text columns turns Null into
                ' an empty string, so every column gets a sub-item and rows stay aligned.
                str = itmX.SubItems.Add(IIf(IsDBNull(.Item("RCodArticolo")), 0, .Item("RCodArticolo")))
                str = itmX.SubItems.Add(IIf(IsDBNull(.Item("RcodFornitore")), 0, .Item("RcodFornitore")))
                str = itmX.SubItems.Add(.Item("NOminativo") & "")
                str = itmX.SubItems.Add(.Item("ArtDesc") & "")
                str = itmX.SubItems.Add(.Item("Codice") & "")
                str = itmX.SubItems.Add(IIf(IsDBNull(.Item("Prezzo")), 0, .Item("Prezzo")))
                str = itmX.SubItems.Add(IIf(IsDBNull(.Item("Iva")), 0, .Item("iva")))
                str = itmX.SubItems.Add(IIf(IsDBNull(.Item("Totale")), 0, .Item("totale")))
                str = itmX.SubItems.Add(.Item("MagDesc") & "")
            End With
        Loop
        mydata.Close()
        ' An error recorded in the Err object is raised again under this source name.
        If Err.Number = 0 Then

        Else
            Err.Raise(Err.Number, "cfornitori.listaForniture", Err.Description)
        End If
    End Sub
    ''' <summary>
    ''' Uses the same query, filters and columns as CaricaListaForniture, but each row's first
    ''' column holds the article id instead of the supply id.
    ''' </summary>
    Public Sub CercaArtPerForniture(ByVal lst As ListView, ByVal frm As Form, Optional ByVal COdArticolo As Long = 0, Optional ByVal CodFornitore As Long = 0, Optional ByVal codiceArticolo As String = "")
        Dim itmX As ListViewItem
        Dim str As ListViewItem.ListViewSubItem
        'dichiaro
        lst.View = View.Details
        lst.Columns.Clear()
        lst.Items.Clear()
        frm.Text = My.Resources._CLS_Forniture.ListaFornitoriAggiuntivi

        'aggiungo le colonne che mi servono
        lst.Columns.Add(My.Resources._CLS_Forniture.RCodArticolo, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Codicearticolo, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.CodiceFornitore, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Fornitore, 120, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Articolo, 100, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Codice, 70, HorizontalAlignment.Left)

        lst.Columns.Add(My.Resources._CLS_Forniture.Prezzo, 60, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Iva, 60, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Totale, 60, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Magazzino, 70, HorizontalAlignment.Left)
        strsql = "  SELECT COdFOrnitura,RCodArticolo,CodFornitore," &
                "Magazzino.Descrizione as MagDesc, Anagrafiche.nominativo, Forniture.Prezzo, " &
" Forniture.sconto, Forniture.iva, Forniture.NoteFornitura, Forniture.Totale, " &
" Articoli.Descrizione as ArtDesc" &
" FROM Magazzino RIGHT JOIN (Anagrafiche INNER JOIN " &
" (Articoli INNER JOIN Forniture ON Articoli.CodArticolo = Forniture.RCodArticolo) " &
" ON Anagrafiche.codfornitore = Forniture.RCodFornitore) ON Magazzino.CodMagazzino " &
" = Forniture.RCOdMagazzino where 1 = 1 "

        strsql = " SELECT COdFOrnitura,codice,RCodArticolo,Forniture.RcodFornitore," &
                "Magazzino.Descrizione as MagDesc, Anagrafiche.nominativo, Forniture.Prezzo, " &
" Forniture.sconto, Forniture.iva, Forniture.NoteFornitura, Forniture.Totale, " &
" Articoli.Descrizione as ArtDesc" &
" FROM Magazzino RIGHT JOIN (Anagrafiche INNER JOIN " &
" (Articoli INNER JOIN Forniture ON Articoli.CodArticolo = Forniture.RCodArticolo) " &
" ON  Anagrafiche.codAnagrafica = Forniture.RCodFornitore) ON Magazzino.CodMagazzino " &
" =  Forniture.RCOdMagazzino where 1 = 1  "

        If COdArticolo <> 0 Then
            strsql = strsql & " and codarticolo =" & COdArticolo
        End If
        If CodFornitore <> 0 Then
            strsql = strsql & " and CodFornitore =" & CodFornitore
        End If
        If codiceArticolo <> "" Then
            strsql = strsql & " and codice ='" & Replace(codiceArticolo, "'", "''") & "'"
        End If

        Dim m_data As New OleDbCommand()
        m_data.CommandType = CommandType.Text
        m_data.CommandText = strsql
        m_data.Connection = myconnection
        Dim mydata As OleDbDataReader = m_data.ExecuteReader
        Do While mydata.Read
            With mydata
                ' The article id fills the first column and also the hidden second column, so both
                ' carry the same value.
                itmX = lst.Items.Add(mydata("RCodArticolo"))
                str = itmX.SubItems.Add(IIf(IsDBNull(.Item("RCodArticolo")), 0, .Item("RCodArticolo")))
                str = itmX.SubItems.Add(IIf(IsDBNull(.Item("RcodFornitore")), 0, .Item("RcodFornitore")))
                str = itmX.SubItems.Add(.Item("NOminativo") & "")
                str = itmX.SubItems.Add(.Item("ArtDesc") & "")
                str = itmX.SubItems.Add(.Item("Codice") & "")
                str = itmX.SubItems.Add(IIf(IsDBNull(.Item("Prezzo")), 0, .Item("Prezzo")))
                str = itmX.SubItems.Add(IIf(IsDBNull(.Item("Iva")), 0, .Item("iva")))
                str = itmX.SubItems.Add(IIf(IsDBNull(.Item("Totale")), 0, .Item("totale")))
                str = itmX.SubItems.Add(.Item("MagDesc") & "")
            End With
        Loop
        mydata.Close()
        If Err.Number = 0 Then

        Else
            Err.Raise(Err.Number, "cfornitori.listaForniture", Err.Description)
        End If
    End Sub
    ''' <summary>
    ''' Builds a shorter eight-column grid without the code column, and takes no code filter; the
    ''' first column again holds the article id.
    ''' </summary>
    Public Sub CaricaListaFornitureNero(ByVal lst As ListView, ByVal frm As Form, Optional ByVal COdArticolo As Long = 0, Optional ByVal CodFornitore As Long = 0)
        Dim itmX As ListViewItem
        Dim str As ListViewItem.ListViewSubItem
        'dichiaro
        lst.View = View.Details
        lst.Columns.Clear()
        lst.Items.Clear()
        frm.Text = My.Resources._CLS_Forniture.ListaFornitoriAggiuntivi

        'aggiungo le colonne che mi servono
        lst.Columns.Add(My.Resources._CLS_Forniture.Codicearticolo, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.CodiceFornitore, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Fornitore, 120, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Articolo, 100, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Prezzo, 60, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Iva, 60, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Totale, 60, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Forniture.Magazzino, 70, HorizontalAlignment.Left)
        ' Selects neither CodFornitura nor codice, so rows here cannot be traced back to a single
        ' supply id.
        strsql = "  SELECT RCodArticolo,CodFornitore," &
                "Magazzino.Descrizione as MagDesc, Anagrafiche.nominativo, Forniture.Prezzo, " &
" Forniture.sconto, Forniture.iva, Forniture.NoteFornitura, Forniture.Totale, " &
" Articoli.Descrizione as ArtDesc" &
" FROM Magazzino RIGHT JOIN (Anagrafiche  INNER JOIN " &
" (Articoli INNER JOIN Forniture ON Articoli.CodArticolo = Forniture.RCodArticolo) " &
" ON Anagrafiche.CodAnagrafica = Forniture.RCodFornitore) ON Magazzino.CodMagazzino " &
" = Forniture.RCOdMagazzino where 1 = 1 "

        If COdArticolo <> 0 Then
            strsql = strsql & " and codarticolo =" & COdArticolo
        End If
        If CodFornitore <> 0 Then
            strsql = strsql & " and CodFornitore =" & CodFornitore
        End If
        Dim m_data As New OleDbCommand()
        m_data.CommandType = CommandType.Text
        m_data.CommandText = strsql
        m_data.Connection = myconnection
        Dim mydata As OleDbDataReader = m_data.ExecuteReader
        ' The Finally block closes the reader even if adding a row throws.
        Try
        Do While mydata.Read
            With mydata
                itmX = lst.Items.Add(mydata("RCodArticolo"))
                str = itmX.SubItems.Add(.Item("CodFornitore"))
                str = itmX.SubItems.Add(.Item("nominativo") & "")
                str = itmX.SubItems.Add(.Item("ArtDesc") & "")
                str = itmX.SubItems.Add(IIf(IsDBNull(.Item("Prezzo")), 0, .Item("Prezzo")))
                str = itmX.SubItems.Add(IIf(IsDBNull(.Item("Iva")), 0, .Item("iva")))
                str = itmX.SubItems.Add(IIf(IsDBNull(.Item("Totale")), 0, .Item("totale")))
                str = itmX.SubItems.Add(.Item("MagDesc") & "")
            End With
        Loop
        mydata.Close()
        Finally
            mydata.Close()
        End Try
        If Err.Number = 0 Then

        Else
            Err.Raise(Err.Number, "cfornitori.listaForniture", Err.Description)
        End If
    End Sub
    ''' <summary>
    ''' Loads the supply with id COdFornitura into the public fields; it reads only the first row
    ''' returned.
    ''' </summary>
    Public Sub CercaForunitura(ByVal COdFornitura As Long)
        strsql = "  SELECT codMagazzino,codice,RCodArticolo,forniture.rCodFornitore,anagrafiche.nominativo,Magazzino.Descrizione as MagDesc, " &
         " Forniture.Prezzo, " &
" Forniture.sconto, Forniture.iva, Forniture.NoteFornitura, Forniture.Totale, " &
" Articoli.Descrizione as ArtDesc" &
" FROM Magazzino RIGHT JOIN (Anagrafiche INNER JOIN " &
" (Articoli INNER JOIN Forniture ON Articoli.CodArticolo = Forniture.RCodArticolo) " &
" ON Anagrafiche.CodAnagrafica = Forniture.RCodFornitore) ON Magazzino.CodMagazzino " &
" = Forniture.RCOdMagazzino where codFornitura =  " & COdFornitura
        Dim m_data As New OleDbCommand()
        m_data.CommandType = CommandType.Text
        m_data.CommandText = strsql
        m_data.Connection = myconnection
        Dim mydata As OleDbDataReader = m_data.ExecuteReader
        ' If no row matches, the method exits early and the fields keep whatever values they
        ' already had.
        mydata.Read()
        If Not mydata.HasRows Then
            mydata.Close()
            Exit Sub
        End If
        With mydata
            CodArticolo = mydata("RCodArticolo")
            CodFornitore = .Item("rCodFornitore")
            Fornitore = .Item("nominativo") & ""
            Articolo = .Item("ArtDesc") & ""
            ' Null price, discount, VAT and total become 0, the same value the insert and update
            ' methods treat as no value.
            Prezzo = IIf(IsDBNull(.Item("Prezzo")), 0, .Item("Prezzo"))
            Sconto = IIf(IsDBNull(.Item("Sconto")), 0, .Item("sconto"))
            IVa = IIf(IsDBNull(.Item("Iva")), 0, .Item("iva"))
            Totale = IIf(IsDBNull(.Item("Totale")), 0, .Item("totale"))
            Magazzino = .Item("MagDesc") & ""
            Codice = .Item("Codice") & ""
            ' codMagazzino comes from the outer-joined Magazzino side, so it is Null for a supply
            ' without a warehouse and is stored as 0.
            RcodMagazzino = IIf(IsDBNull(.Item("codMagazzino")), 0, .Item("codMagazzino"))
            NoteFornitura = mydata("NoteFornitura") & ""
        End With
        mydata.Close()
        If Err.Number = 0 Then
        Else
            Err.Raise(Err.Number, "cfornitori.cercaFornitura", Err.Description)
        End If
    End Sub
    ''' <summary>
    ''' Adds a Forniture row for the given supplier and article, taking every other column from the
    ''' public fields.
    ''' </summary>
    Public Sub InserisciComeFornitoreDiArticolo(ByVal codFornitore As Long, ByVal codArticolo As Long)

        Dim strSQlCampi As String
        Dim strSQLValori As String
        ' Column names and values are built as two parallel lists that must grow in the same
        ' order, each later entry starting with a comma.
        strSQlCampi = strSQlCampi & "RcodFornitore"
        strSQLValori = strSQLValori & "' " & codFornitore & "'"
        strSQlCampi = strSQlCampi & ",RcodArticolo"
        strSQLValori = strSQLValori & ",'" & codArticolo & "'"
        ' A zero or empty field leaves its column out of the insert, so the table's default
        ' applies; example: supplier 12, article 7, Prezzo 5 and everything else zero or empty
        ' give the columns RcodFornitore,RcodArticolo,Prezzo.
        If Prezzo <> 0 Then
            strSQlCampi = strSQlCampi & ",Prezzo"
            strSQLValori = strSQLValori & ",'" & Prezzo & "'"
        End If
        If Sconto <> 0 Then
            Sconto = Replace(Sconto, "'", "''")
            strSQlCampi = strSQlCampi & ",Sconto"
            strSQLValori = strSQLValori & ",'" & Sconto & "'"
        End If
        If IVa <> 0 Then
            strSQlCampi = strSQlCampi & ",IVa"
            strSQLValori = strSQLValori & ",'" & IVa & "'"
        End If
        If RcodMagazzino <> 0 Then
            strSQlCampi = strSQlCampi & ",RcodMagazzino"
            strSQLValori = strSQLValori & ",'" & RcodMagazzino & "'"
        End If

        If NoteFornitura <> "" Then
            ' Only the SQL text gets the doubled quotes; the field keeps its value.
            Dim noteSql As String = Replace(NoteFornitura, "'", "''")
            strSQlCampi = strSQlCampi & ",NoteFornitura"
            strSQLValori = strSQLValori & ",'" & noteSql & "'"
        End If


        If Totale <> 0 Then
            strSQlCampi = strSQlCampi & ",Totale"
            strSQLValori = strSQLValori & ",'" & Totale & "'"
        End If
        If Codice <> "" Then
            strSQlCampi = strSQlCampi & ",Codice"
            strSQLValori = strSQLValori & ",'" & Replace(Codice, "'", "''") & "'"
        End If


        ' Both lists are joined into one INSERT statement and run with no parameters.
        strsql = "insert into Forniture (" & strSQlCampi & ")values(" & strSQLValori & ")"
        Dim m_data As New OleDbCommand(strsql, myconnection)


        m_data.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' Deletes the single supply whose id is CodFOrnitura; no other table is touched here.
    ''' </summary>
    Public Sub CancellaFornitura(ByVal CodFOrnitura As Long)

        strsql = "Delete from Forniture where CodFOrnitura = " & CodFOrnitura
        Dim m_data As New OleDbCommand(strsql, myconnection)

        m_data.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' Rewrites every column of supply CodFOrnitura from the public fields: a zero or empty field
    ''' is written as Null, not left unchanged.
    ''' </summary>
    Public Sub ModificaFornitura(ByVal Codarticolo As Long, ByVal CodFornitore As Long, ByVal CodFOrnitura As Long)
        Dim strArticoli As String
        Dim campoCorrente As String
        ' Prezzo is always the first assignment and has no leading comma, so it must stay first;
        ' every later clause begins with a comma.
        strArticoli = "update forniture SET "
        ' Example: Prezzo = 0 and Sconto = 3 produce "Prezzo=Null,Sconto='3'".
        If Prezzo <> 0 Then
            Prezzo = Replace(Prezzo, "'", "''")
            campoCorrente = "Prezzo"
            strArticoli = strArticoli & campoCorrente & "='" & Prezzo & "'"
        Else
            strArticoli = strArticoli & "Prezzo=Null"
        End If
        If Sconto <> 0 Then
            campoCorrente = "Sconto"
            strArticoli = strArticoli & "," & campoCorrente & "='" & Sconto & "'"
        Else
            strArticoli = strArticoli & ",Sconto=Null"
        End If
        If IVa <> 0 Then
            campoCorrente = "IVa"
            strArticoli = strArticoli & "," & campoCorrente & "='" & IVa & "'"
        Else
            strArticoli = strArticoli & ",IVa=Null"
        End If
        If RcodMagazzino <> 0 Then
            campoCorrente = "RcodMagazzino"
            strArticoli = strArticoli & "," & campoCorrente & "='" & RcodMagazzino & "'"
        Else
            strArticoli = strArticoli & ",RcodMagazzino=Null"
        End If

        If NoteFornitura <> "" Then
            Dim noteSql As String = Replace(NoteFornitura, "'", "''")
            campoCorrente = "NoteFornitura"
            strArticoli = strArticoli & "," & campoCorrente & "='" & noteSql & "'"
        Else
            strArticoli = strArticoli & ",NoteFornitura=Null"
        End If
        If Codice <> "" Then
            campoCorrente = "Codice"
            strArticoli = strArticoli & "," & campoCorrente & "='" & Replace(Codice, "'", "''") & "'"
        Else
            strArticoli = strArticoli & ",Codice=Null"
        End If

        If Totale <> 0 Then
            campoCorrente = "Totale"
            strArticoli = strArticoli & "," & campoCorrente & "='" & Totale & "'"
        Else
            strArticoli = strArticoli & ",Totale=Null"
        End If
        ' A zero supplier id clears the supplier link by setting it to Null.
        If CodFornitore <> 0 Then
            campoCorrente = "rCodFornitore"
            strArticoli = strArticoli & "," & campoCorrente & "=" & CodFornitore & ""
        Else
            strArticoli = strArticoli & ",rCodFornitore=Null"
        End If

        ' The article id is always written, even when it is 0.
        strArticoli = strArticoli & ",RCodArticolo=" & Codarticolo & ""

        ' The WHERE clause limits the update to the one supply row.
        strsql = strArticoli & " where CodFornitura =  " & CodFOrnitura
        Dim m_data As New OleDbCommand(strsql, myconnection)

        m_data.ExecuteNonQuery()
    End Sub
#Region "Funzione Gestione connessione"

    ''' <summary>
    ''' Opens the connection at construction time, so every method can run right away and the caller
    ''' must later call ChiudiConnessione.
    ''' </summary>
    Public Sub New()

        myconnection = New OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        myconnection.Open()
    End Sub
    ''' <summary>
    ''' Closes the shared connection; after this the query methods cannot run on this object.
    ''' </summary>
    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub
#End Region
End Class
