''' <summary>
''' Keeps one OLE DB connection open and uses it to record direct sales in a header table
''' (TestataSCarico) with line items (RigheScarico). It also lists, totals, reloads, updates and
''' deletes those sales. The public fields act as the sale's state: SalvaVendita and ModificaVendita
''' read them, and RestituisciTestataScarico fills them from one header row. Line items move through
''' ListView controls that share one column layout: item text is the article code, then order
''' number, description, movement, quantity, VAT, price, two discounts, fixed price and total.
''' InsersciRigheVendita reads that layout back, and CercaMovimento and CaricaRIgheMovimento write
''' it. Every query runs on the connection opened in New, so calls must come between New and
''' ChiudiConnessione.
''' </summary>
Public Class CLS_VenditaDiretta
    Public DataVendita As String
    Public TOTscontrino As Double
    Public Contante As Double
    ''' <summary>
    ''' Customer code written by SalvaVendita and ModificaVendita. RestituisciTestataScarico loads
    ''' the stored customer into COdCLiente instead, so a load-then-modify caller must copy it
    ''' across, or ModificaVendita writes Null.
    ''' </summary>
    Public RcodCliente As Long
    Public Movimento As String
    ''' <summary>
    ''' RestituisciTestataScarico never sets this field, so ModificaVendita writes whatever it
    ''' already holds, and 0 becomes Null.
    ''' </summary>
    Public NumeroDocumento As Long
    Public RestoCOntante As Double
    Public RcodPersonale As Long
    ''' <summary>
    ''' Filled only by RestituisciTestataScarico, from RcodCLiente, with 0 when the stored value is
    ''' Null.
    ''' </summary>
    Public COdCLiente As Long
    ''' <summary>
    ''' Holds the staff member's name (the "personale" alias), not a code. RestituisciTestataScarico
    ''' sets it.
    ''' </summary>
    Public Anagrafiche As String
    ''' <summary>
    ''' Customer name from the "cliente" alias, or empty when the sale has no customer.
    ''' </summary>
    Public Nominativo As String
    Private myconnection As System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Opens the connection at construction and keeps it open for the object's lifetime. Every
    ''' other method reuses it without opening it again.
    ''' </summary>
    Public Sub New()

        myconnection = New System.Data.OleDb.OleDbConnection(strConn)
        myconnection.ConnectionString = strConn

        myconnection.Open()

    End Sub
    ''' <summary>
    ''' Closes the shared connection. After this, any other method on the object fails because its
    ''' commands have no open connection.
    ''' </summary>
    Public Sub ChiudiConnessione()

        myconnection.Close()

    End Sub
    ''' <summary>
    ''' Inserts one header row built from the public fields and returns its autonumber key.
    ''' DataVendita is always included. Each numeric field is added only when nonzero, so zero
    ''' fields are left out and take whatever the table supplies. Example: TOTscontrino=15,
    ''' Contante=20 and every code 0 gives "insert into TestataScarico
    ''' (DataVendita,TOTscontrino,Contante)values(?,'15','20')".
    ''' </summary>
    Public Function SalvaVendita() As Long

        Dim campi As String = "DataVendita"
        Dim valori As String = "?"

        campi = campi & ",TOTscontrino"
        ' CStr formats with the current culture, so a fractional amount gets the locale's decimal
        ' separator inside the quoted literal. The database then has to convert that text back to
        ' a number.
        valori = valori & ",'" & CStr(TOTscontrino) & "'"

        If Contante <> 0 Then
            campi = campi & ",Contante"
            valori = valori & ",'" & CStr(Contante) & "'"
        End If

        If RcodCliente <> 0 Then
            campi = campi & ",RcodCliente"
            valori = valori & ",'" & CStr(RcodCliente) & "'"
        End If

        If NumeroDocumento <> 0 Then
            campi = campi & ",NumeroDocumento"
            valori = valori & ",'" & CStr(NumeroDocumento) & "'"
        End If

        If RestoCOntante <> 0 Then
            campi = campi & ",RestoCOntante"
            valori = valori & ",'" & CStr(RestoCOntante) & "'"
        End If

        If RcodPersonale <> 0 Then
            campi = campi & ",RcodPersonale"
            valori = valori & ",'" & CStr(RcodPersonale) & "'"
        End If

        strsql = "insert into TestataScarico (" & campi & ")values(" & valori & ")"

        Dim cnT As OleDb.OleDbCommand = New OleDb.OleDbCommand(strsql, myconnection)
        ' OLE DB binds "?" placeholders by position, not by name, so this single parameter fills
        ' the one "?" in valori. Appending "" turns a Nothing date into an empty string.
        cnT.Parameters.AddWithValue("@DataVendita", DataVendita & "")

        cnT.ExecuteNonQuery()


        ' @@IDENTITY is read on the same connection right after the insert, so it returns the key
        ' just generated here. CInt limits the result to the Integer range before it widens to
        ' Long.
        Dim cntId As New OleDb.OleDbCommand("SELECT@@IDENTITY", myconnection)
        Return CInt(cntId.ExecuteScalar)
    End Function
    ''' <summary>
    ''' Inserts one RigheScarico row per ListView item under rcodDocumento, normally the key
    ''' returned by SalvaVendita. Subitem 2 (description) is skipped. Each row runs as its own
    ''' command with no enclosing transaction, so an exception partway leaves the earlier rows
    ''' inserted.
    ''' </summary>
    Public Sub InsersciRigheVendita(ByVal lst As ListView, ByVal rcodDocumento As Long)
        Dim indice As Integer = 0

        Dim cn As OleDb.OleDbCommand
        Dim numOrdine As Long
        ' This local hides the class field of the same name, so the field is neither read nor
        ' changed here.
        Dim Movimento As String
        Dim Quantita As Double
        Dim IVA As Double
        Dim RcodArticolo As Long
        Dim sconto1 As Double
        Dim sconto2 As Double



        Dim Prezzo As Double
        Dim prezzofisso As Double
        Dim Totale As Double


        For i As Integer = indice To lst.Items.Count - 1

            ' Texts are converted implicitly on assignment, so non-numeric text in a code or
            ' number column throws an exception.
            RcodArticolo = lst.Items(i).Text
            numOrdine = lst.Items(i).SubItems(1).Text
            Movimento = lst.Items(i).SubItems(3).Text
            ' An empty cell becomes 0. IIf evaluates both branches first, but the text branch is
            ' only converted to Double on assignment, so an empty string never reaches the
            ' conversion.
            Quantita = IIf(lst.Items(i).SubItems(4).Text = "", 0, lst.Items(i).SubItems(4).Text)
            IVA = IIf(lst.Items(i).SubItems(5).Text = "", 0, lst.Items(i).SubItems(5).Text)
            Prezzo = IIf(lst.Items(i).SubItems(6).Text = "", 0, lst.Items(i).SubItems(6).Text)
            sconto1 = IIf(lst.Items(i).SubItems(7).Text = "", 0, lst.Items(i).SubItems(7).Text)
            sconto2 = IIf(lst.Items(i).SubItems(8).Text = "", 0, lst.Items(i).SubItems(8).Text)
            prezzofisso = IIf(lst.Items(i).SubItems(9).Text = "", 0, lst.Items(i).SubItems(9).Text)
            Totale = IIf(lst.Items(i).SubItems(10).Text = "", 0, lst.Items(i).SubItems(10).Text)

            ' Only the movement text goes through a "?" parameter. The codes are inserted as bare
            ' numbers and the amounts as quoted text, in the same format as SalvaVendita.
            strsql = "INSERT INTO RigheScarico(RCODdocumento,rcodArticolo,numordine,Movimento,quantita,Iva,Prezzo,Sconto1,sconto2,PrezzoFisso,Totale) values ( " & _
            rcodDocumento & " , " & _
            RcodArticolo & " , " & _
            numOrdine & ", ?, '" & _
            Quantita & "', '" & _
            IVA & "', '" & _
            Prezzo & "', '" & _
            sconto1 & "', '" & _
            sconto2 & "', '" & _
            prezzofisso & "', '" & _
            Totale & "')"
            cn = New OleDb.OleDbCommand(strsql, myconnection)
            cn.Parameters.AddWithValue("@Movimento", Movimento)
            cn.ExecuteNonQuery()
        Next


    End Sub
    ''' <summary>
    ''' Returns the highest coddocumento in TestataCarico, which is a different table from the
    ''' TestataSCarico used elsewhere in this class. It returns 1 when that maximum is Null. The
    ''' value comes back as is, not incremented.
    ''' </summary>
    Private Function CalcolaProgressivoCodiceDOcumento() As Long

        strsql = "SELECT Max(coddocumento) AS MaxOfProgressivo from  TestataCarico"

        Dim myReader As OleDb.OleDbDataReader
        Dim myCommand As New OleDb.OleDbCommand()
        myCommand.CommandType = CommandType.Text
        myCommand.CommandText = strsql
        myCommand.Connection = myconnection

        myReader = myCommand.ExecuteReader()

        myReader.Read()

        If myReader.HasRows Then
            CalcolaProgressivoCodiceDOcumento = IIf(IsDBNull(myReader("MaxOfProgressivo")), 1, myReader("MaxOfProgressivo"))
        Else
            CalcolaProgressivoCodiceDOcumento = 1
        End If

        myReader.Close()

        ' Re-raises any pending error recorded in Err, after the reader is closed, with this
        ' method's name as the source.
        If Err.Number = 0 Then
        Else
            Err.Raise(Err.Number, "cls_calcolarogressivocoiceDocumento.CalcolaProgressivoCodiceDOcumento", Err.Description)
        End If

    End Function
    ''' <summary>
    ''' Deletes only the header row with this code. RigheScarico rows pointing to it are not touched
    ''' here.
    ''' </summary>
    Public Sub CancellaVendita(ByVal CodDocumento As Long)

        strsql = "delete from TEstatascarico where CodDocumento = " & CodDocumento
        Dim cn As OleDb.OleDbCommand = New OleDb.OleDbCommand(strsql, myconnection)

        cn.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' Sums TOTscontrino over the sales that match the optional filters and returns 0 when nothing
    ''' matches. A zero code or an empty date means that filter is not applied. The RIGHT JOIN keeps
    ''' sales without a customer, and the LEFT JOIN keeps sales without staff.
    ''' </summary>
    Public Function RestituisciTOTScontrino(Optional ByVal CodCliente As Long = 0, Optional ByVal RcodAnagrafiche As Long = 0, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "") As Double
        Dim strsql As String


        ' "where 1=1" lets every optional filter start with " and" whichever ones are present.
        strsql = " SELECT Sum(testatascarico.TOTscontrino) AS SommaDiTOTscontrino  " & _
            " FROM (Anagrafiche RIGHT JOIN TestataSCarico ON Anagrafiche.CodAnagrafica =  TestataSCarico.RcodCLiente)" & _
            " LEFT JOIN Anagrafiche AS Anagrafiche_1 ON TestataSCarico.RcodPersonale  = Anagrafiche_1.CodAnagrafica" & _
            " where 1=1 "

        If CodCliente <> 0 Then
            strsql = strsql & " and RCodCliente = " & CodCliente & ""
        End If

        If RcodAnagrafiche <> 0 Then
            strsql = strsql & " and RcodPersonale = " & RcodAnagrafiche & ""
        End If

        ' One missing bound is replaced by an extreme string, so a single given date still becomes
        ' a closed range. Example: only DataFine given, so DataInizio becomes "01/01/1000" and the
        ' query keeps every sale up to DataFine. cdate then parses both strings in SQL.
        If DataInizio <> "" Or DataFine <> "" Then
            If DataInizio = "" Then
                DataInizio = "01/01/1000"
            End If

            If DataFine = "" Then
                DataFine = "31/12/3000"
            End If

            strsql = strsql & " and dataVendita between cdate(?) and cdate(?)"
        End If
        Dim myCommand As New OleDb.OleDbCommand()
        myCommand.CommandType = CommandType.Text
        myCommand.CommandText = strsql
        myCommand.Connection = myconnection
        ' This re-tests the original condition, because the defaults above have already filled any
        ' empty bound. Parameters are added start-then-end to match the positional "?" order.
        If DataInizio <> "" Or DataFine <> "" Then
            myCommand.Parameters.AddWithValue("@DataInizio", DataInizio)
            myCommand.Parameters.AddWithValue("@DataFine", DataFine)
        End If

        Dim myReader As OleDb.OleDbDataReader

        myReader = myCommand.ExecuteReader()

        myReader.Read()

        If Not myReader.HasRows Then
            myReader.Close()
        Else
            ' An aggregate with no matching rows yields one row holding Null, which is mapped to
            ' 0. When there is no row at all, the function keeps its default result of 0.
            RestituisciTOTScontrino = IIf(IsDBNull(myReader("SommaDiTOTscontrino")), 0, myReader("SommaDiTOTscontrino"))

            myReader.Close()

            If Err.Number = 0 Then
            Else
                Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
            End If
        End If
    End Function
    ''' <summary>
    ''' Rebuilds the ListView's columns and rows with one line per sale, ordered by sale date, using
    ''' the same filters and date defaults as RestituisciTOTScontrino. It also retitles the form.
    ''' </summary>
    Public Sub CaricaListaMovimenti(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal CodCliente As Long = 0, Optional ByVal RcodPersonale As Long = 0, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "")

        lst.View = View.Details

        'cancella colonne

        lst.Columns.Clear()


        FRM.Text = "Lista Movimenti"

        lst.Items.Clear()

        ' This column has zero width, so the document code travels with each item as its text
        ' without being displayed.
        lst.Columns.Add("CodMovimento", 0, HorizontalAlignment.Left)


        lst.Columns.Add("Cliente", 75, HorizontalAlignment.Left)
        lst.Columns.Add("Personale", 75, HorizontalAlignment.Left)

        lst.Columns.Add("Data Vendita", 75, HorizontalAlignment.Left)
        lst.Columns.Add("TOT scontrino", 75, HorizontalAlignment.Left)
        lst.Columns.Add("Contante", 75, HorizontalAlignment.Left)
        lst.Columns.Add("Resto", 75, HorizontalAlignment.Left)

        Dim strsql As String


        strsql = " SELECT Anagrafiche_1.Nominativo AS personale, Anagrafiche.Nominativo AS cliente, TestataSCarico.* " & _
            " FROM (Anagrafiche RIGHT JOIN TestataSCarico ON Anagrafiche.CodAnagrafica =  TestataSCarico.RcodCLiente)" & _
            " LEFT JOIN Anagrafiche AS Anagrafiche_1 ON TestataSCarico.RcodPersonale  = Anagrafiche_1.CodAnagrafica" & _
            " where 1=1 "

        If CodCliente <> 0 Then
            strsql = strsql & " and RCodCliente = " & CodCliente & ""
        End If

        If RcodPersonale <> 0 Then
            strsql = strsql & " and RcodPersonale = " & RcodPersonale & ""
        End If


        If DataInizio <> "" Or DataFine <> "" Then
            If DataInizio = "" Then
                DataInizio = "01/01/1000"
            End If

            If DataFine = "" Then
                DataFine = "31/12/3000"
            End If

            strsql = strsql & " and dataVendita between cdate(?) and cdate(?)"
        End If

        strsql = strsql & " order by dataVendita"

        Dim myCommand As New OleDb.OleDbCommand()
        myCommand.CommandType = CommandType.Text
        myCommand.CommandText = strsql
        myCommand.Connection = myconnection
        If DataInizio <> "" Or DataFine <> "" Then
            myCommand.Parameters.AddWithValue("@DataInizio", DataInizio)
            myCommand.Parameters.AddWithValue("@DataFine", DataFine)
        End If
        Dim myReader As OleDb.OleDbDataReader

        myReader = myCommand.ExecuteReader()



        Dim row As ListViewItem
        Dim SubItem As ListViewItem.ListViewSubItem

        While myReader.Read
            With myReader
                row = lst.Items.Add(myReader("codDocumento"))
                ' Appending "" turns a Null name into an empty string. This happens for a sale
                ' with no customer or staff, since the joins are outer.
                SubItem = row.SubItems.Add(myReader("Cliente") & "")
                SubItem = row.SubItems.Add(myReader("Personale") & "")
                SubItem = row.SubItems.Add(CStr(myReader("DataVendita")) & "")

                ' Null amounts are shown as 0, so a sale with no cash recorded displays 0 rather
                ' than a blank cell.
                SubItem = row.SubItems.Add(IIf(IsDBNull(myReader("TOTscontrino")), 0, myReader("TOTscontrino")))
                SubItem = row.SubItems.Add(IIf(IsDBNull(myReader("contante")), 0, myReader("contante")))
                SubItem = row.SubItems.Add(IIf(IsDBNull(myReader("restoContante")), 0, myReader("restoContante")))

            End With

        End While
        myReader.Close()
        If Err.Number = 0 Then
        Else
            Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
        End If
    End Sub
    ''' <summary>
    ''' Fills the ListView with the lines of one sale in the shared column layout. It clears only
    ''' items, so the caller must already have set up the columns.
    ''' </summary>
    Public Sub CercaMovimento(ByVal CodDocumento As Long, ByVal lst As ListView)
        Dim strsql As String

        lst.View = View.Details

        lst.Items.Clear()
        Dim row As ListViewItem
        Dim SubItem As ListViewItem.ListViewSubItem

        ' The inner joins drop any line whose article is absent from articoli. The aliases
        ' ivaRigheScarico and sconto1righe pick the line's own VAT and first discount, because
        ' articoli.* returns columns with the same names.
        strsql = "SELECT dataVendita,articoli.*, righescarico.*, testatascarico.*, anagrafiche.CodAnagrafica, Anagrafiche.Nominativo ,righescarico.iva as ivaRigheScarico,righescarico.sconto1 as sconto1righe" & _
            " FROM Anagrafiche RIGHT JOIN (testatascarico INNER JOIN (articoli " & _
            " INNER JOIN righescarico ON articoli.CodArticolo = righescarico.RcodArticolo) " & _
            " ON testatascarico.CodDocumento = righescarico.RcodDocumento) ON anagrafiche.CodAnagrafica  " & _
            " = testatascarico.RcodCLiente WHERE testatascarico.CodDocumento=" & CodDocumento


        Dim myCommand As New OleDb.OleDbCommand()
        myCommand.CommandType = CommandType.Text
        myCommand.CommandText = strsql
        myCommand.Connection = myconnection
        Dim myReader As OleDb.OleDbDataReader

        myReader = myCommand.ExecuteReader()

        While myReader.Read
            With myReader
                row = lst.Items.Add(myReader("COdArticolo"))
                SubItem = row.SubItems.Add(myReader("NumOrdine") & "")

                SubItem = row.SubItems.Add(myReader("Descrizione") & "")
                SubItem = row.SubItems.Add(myReader("movimento") & "")

                SubItem = row.SubItems.Add(IIf(IsDBNull(myReader("quantita")), 0, myReader("quantita")))
                SubItem = row.SubItems.Add(IIf(IsDBNull(myReader("ivaRigheScarico")), 0, myReader("ivaRigheScarico")))
                SubItem = row.SubItems.Add(IIf(IsDBNull(myReader("prezzo")), 0, myReader("prezzo")))
                SubItem = row.SubItems.Add(IIf(IsDBNull(myReader("sconto1righe")), 0, myReader("sconto1righe")))
                SubItem = row.SubItems.Add(IIf(IsDBNull(myReader("sconto2")), 0, myReader("sconto2")))
                SubItem = row.SubItems.Add(IIf(IsDBNull(myReader("PrezzoFisso")), 0, myReader("PrezzoFisso")))

                SubItem = row.SubItems.Add(IIf(IsDBNull(myReader("totale")), 0, myReader("totale")))


            End With

        End While
        myReader.Close()
        If Err.Number = 0 Then
        Else
            Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
        End If
    End Sub
    ''' <summary>
    ''' Loads one header and its customer and staff names into the public fields. When no row
    ''' matches, the fields keep their previous values.
    ''' </summary>
    Public Sub RestituisciTestataScarico(ByVal codDocumento As Long)
        Dim strsql As String = "SELECT TestataSCarico.*, Anagrafiche_1.Nominativo AS personale, Anagrafiche.Nominativo AS cliente " & _
            " FROM (TestataSCarico LEFT JOIN Anagrafiche AS Anagrafiche_1 ON TestataSCarico.RcodPersonale = " & _
            " Anagrafiche_1.CodAnagrafica) LEFT JOIN Anagrafiche ON TestataSCarico.RcodCLiente = " & _
            " Anagrafiche.CodAnagrafica WHERE testatascarico.CodDocumento=" & codDocumento


        Dim myCommand As New OleDb.OleDbCommand()
        myCommand.CommandType = CommandType.Text
        myCommand.CommandText = strsql
        myCommand.Connection = myconnection
        Dim myReader As OleDb.OleDbDataReader

        myReader = myCommand.ExecuteReader()

        myReader.Read()

        If Not myReader.HasRows Then
            myReader.Close()
        Else
            With myReader
                DataVendita = CStr(myReader("DataVendita")) & ""

                ' A sale without a customer yields COdCLiente 0 and an empty Nominativo, through
                ' the LEFT JOIN.
                COdCLiente = IIf(IsDBNull(myReader("RcodCLiente")), 0, myReader("RcodCLiente"))
                Nominativo = myReader("cliente") & ""
                RestoCOntante = IIf(IsDBNull(myReader("RestoCOntante")), 0, myReader("RestoCOntante"))
                TOTscontrino = IIf(IsDBNull(myReader("TOTscontrino")), 0, myReader("TOTscontrino"))
                Contante = IIf(IsDBNull(myReader("Contante")), 0, myReader("Contante"))
                Anagrafiche = myReader("personale") & ""
                RcodPersonale = IIf(IsDBNull(myReader("RcodPersonale")), 0, myReader("RcodPersonale"))
            End With
            myReader.Close()
            If Err.Number = 0 Then
            Else
                Err.Raise(Err.Number, "cls_documenti.caricalistadocumenti", Err.Description)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Overwrites every header column of the given document from the public fields. Any field that
    ''' is 0 or empty is set to Null, not left unchanged. Example: with Contante 0, the statement
    ''' contains "Contante=Null", which clears any previously stored amount.
    ''' </summary>
    Public Sub ModificaVendita(ByVal codDOcumento As Long)
        Dim campo As String

        Dim sqlModifica As String = "update TestataSCarico SET "

        If RcodCliente <> 0 Then
            campo = "RcodCliente"
            sqlModifica = sqlModifica & campo & "=" & RcodCliente & ","
        Else
            campo = "RcodCliente"
            sqlModifica = sqlModifica & campo & "=Null,"

        End If

        If DataVendita <> "" Then
            campo = "DataVendita"
            ' The only parameter in this statement. It is added further down only in this same
            ' case, so the count of "?" and parameters always agree.
            sqlModifica = sqlModifica & campo & "=cdate(?),"
        Else
            campo = "DataVendita"
            sqlModifica = sqlModifica & campo & "=Null,"

        End If

        If TOTscontrino <> 0 Then
            campo = "TOTscontrino"
            sqlModifica = sqlModifica & campo & "='" & TOTscontrino & "',"
        Else
            campo = "TOTscontrino"
            sqlModifica = sqlModifica & campo & "=Null,"

        End If
        If Contante <> 0 Then
            campo = "Contante"
            sqlModifica = sqlModifica & campo & "='" & Contante & "',"
        Else
            campo = "Contante"
            sqlModifica = sqlModifica & campo & "=Null,"

        End If
        If NumeroDocumento <> 0 Then
            campo = "NumeroDocumento"
            sqlModifica = sqlModifica & campo & "=" & NumeroDocumento & ","
        Else
            campo = "NumeroDocumento"
            sqlModifica = sqlModifica & campo & "=Null,"

        End If
        If RestoCOntante <> 0 Then
            campo = "RestoCOntante"
            sqlModifica = sqlModifica & campo & "='" & RestoCOntante & "',"
        Else
            campo = "RestoCOntante"
            sqlModifica = sqlModifica & campo & "=Null,"

        End If
        If RcodPersonale <> 0 Then
            campo = "RcodPersonale"
            sqlModifica = sqlModifica & campo & "=" & RcodPersonale & ","
        Else
            campo = "RcodPersonale"
            sqlModifica = sqlModifica & campo & "=Null,"

        End If
        ' Drops the trailing comma that every branch above appends after its assignment.
        sqlModifica = Mid(sqlModifica, 1, Len(sqlModifica) - 1)
        strsql = sqlModifica & " where CodDocumento = " & codDOcumento

        Dim mycmd As New OleDb.OleDbCommand(strsql, myconnection)
        If DataVendita <> "" Then
            mycmd.Parameters.AddWithValue("@DataVendita", DataVendita)
        End If
        mycmd.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' Fills the ListView with a sale's lines in the shared layout, numbering them 1, 2, 3 in read
    ''' order instead of using the stored NumOrdine. The RIGHT JOIN keeps lines whose article is
    ''' missing from articoli.
    ''' </summary>
    Public Sub CaricaRIgheMovimento(ByVal CodDocumento As Long, ByVal lst As ListView)
        Dim num As Integer

        lst.Items.Clear()
        Dim row As ListViewItem
        Dim SubItem As ListViewItem.ListViewSubItem

        Dim strsql As String = "SELECT articoli.*, righescarico.*,righescarico.iva as ivascarico,righescarico.sconto1 as sconto1scarico FROM articoli RIGHT JOIN " & _
        " righescarico ON articoli.CodArticolo = righescarico.RcodArticolo where RcodDocumento = " & _
         " " & CodDocumento
        Dim myCommand As New OleDb.OleDbCommand()
        myCommand.CommandType = CommandType.Text
        myCommand.CommandText = strsql
        myCommand.Connection = myconnection

        Dim myReader As OleDb.OleDbDataReader

        myReader = myCommand.ExecuteReader()

        ' HasRows is tested before the first Read, so an empty result closes the reader without
        ' adding anything.
        If Not myReader.HasRows Then
            myReader.Close()
        Else


            ' The Finally closes the reader even if adding a row throws, so the shared connection
            ' is not left with an open reader.
            Try
            While myReader.Read
                With myReader
                    num += 1
                    row = lst.Items.Add(myReader("CodArticolo"))
                    SubItem = row.SubItems.Add(num)
                    SubItem = row.SubItems.Add(myReader("descrizione") & "")


                    SubItem = row.SubItems.Add(myReader("Movimento") & "")
                    SubItem = row.SubItems.Add(IIf(IsDBNull(myReader("quantita")), 0, myReader("quantita")))
                    SubItem = row.SubItems.Add(IIf(IsDBNull(myReader("ivascarico")), 0, myReader("ivascarico")))
                    SubItem = row.SubItems.Add(IIf(IsDBNull(myReader("prezzo")), 0, myReader("Prezzo")))
                    SubItem = row.SubItems.Add(IIf(IsDBNull(myReader("sconto1scarico")), 0, myReader("sconto1scarico")))
                    SubItem = row.SubItems.Add(IIf(IsDBNull(myReader("sconto2")), 0, myReader("sconto2")))
                    SubItem = row.SubItems.Add(IIf(IsDBNull(myReader("prezzoFisso")), 0, myReader("prezzoFisso")))
                    SubItem = row.SubItems.Add(IIf(IsDBNull(myReader("Totale")), 0, myReader("Totale")))
                End With
            End While
            Finally
                myReader.Close()
            End Try
        End If

    End Sub
    ''' <summary>
    ''' Returns the current highest CodDocumento in TestataSCarico, not the next free one. A Max
    ''' query always returns one row, so an empty table gives Null, which maps to 0.
    ''' </summary>
    Public Function calcolaNumMovimento() As Long
        strsql = "SELECT Max(CodDocumento)   AS MaxOfProgressivo FROM TestataSCarico "

        Dim myReader As OleDb.OleDbDataReader
        Dim myCommand As New OleDb.OleDbCommand()
        myCommand.CommandType = CommandType.Text
        myCommand.CommandText = strsql
        myCommand.Connection = myconnection

        myReader = myCommand.ExecuteReader()

        myReader.Read()

        If myReader.HasRows Then
            calcolaNumMovimento = IIf(IsDBNull(myReader("MaxOfProgressivo")), 0, myReader("MaxOfProgressivo"))
        Else
            calcolaNumMovimento = 1
        End If

        myReader.Close()

        If Err.Number = 0 Then
        Else
            Err.Raise(Err.Number, "cls_venditaDiretta.calcolanumMovimento", Err.Description)
        End If

    End Function

End Class
