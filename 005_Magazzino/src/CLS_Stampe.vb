''' <summary>
''' Reads and writes documents of type Preventivo, Fattura and D.d.T, which are kept in the Stampa
''' table with their lines in RigheDocumento, over one OleDb connection that the constructor opens.
''' The public fields act as a record buffer: CercaStampa fills them from one Stampa row, the caller
''' edits them, and InserisciFattura or ModificaDocumento turn them into an INSERT or UPDATE.
''' Numbering helpers derive the next Progressivo for a document type or the highest document key.
''' The list and grid loaders read rows straight into Windows Forms controls. Most methods put their
''' SQL text in the shared strsql variable before running it, so each call overwrites it.
''' </summary>
Public Class CLS_Stampe
    ''' <summary>
    ''' Every command in the class shares this connection, and it stays open until
    ''' ChiudiConnessione. If Open fails in the constructor, the connection stays closed and
    ''' commands that execute directly throw, while DataAdapter.Fill opens and closes it by itself.
    ''' </summary>
    Dim myconnection As New OleDb.OleDbConnection
    ''' <summary>
    ''' In ModificaDocumento a zero RcodCliente leaves the stored client unchanged instead of
    ''' writing Null. In InserisciFattura it is the item that opens both the column list and the
    ''' values list.
    ''' </summary>
    Public RcodCliente As Long
    ''' <summary>
    ''' Kept as text and passed through the Access CDate function when written. An empty string
    ''' writes Null on update and leaves the column out on insert.
    ''' </summary>
    Public Data As String
    Public Riferimento As String
    ''' <summary>
    ''' RestituisciProgresivo numbers each document type separately, and CaricaListaStampe groups
    ''' rows by comparing this text with resource strings.
    ''' </summary>
    Public tipoStampa As String
    Public Note As String
    Public UsoInterno As String
    Public TOTImponibile As Double
    Public SpeseSpedizione As Double
    ''' <summary>
    ''' Iva1 to Iva4 are strings while TotIva1 to TotIva4 are Doubles. Each field is written on its
    ''' own, so an empty Iva string or a zero total is stored as absent.
    ''' </summary>
    Public Iva1 As String
    Public Iva2 As String
    Public Iva3 As String
    Public Iva4 As String
    Public TotIva1 As Double
    Public TOtIva2 As Double
    Public TotIva3 As Double
    Public TotIva4 As Double
    Public TotaleFattura As Double
    ''' <summary>
    ''' When it is 0 at insert time, InserisciFattura first fills it with the next number for
    ''' tipoStampa, so after the call it holds the value that was written.
    ''' </summary>
    Public Progressivo As Double
    Public TotIva As Double
    Public Pagato As Boolean
    ''' <summary>
    ''' RestituisciNumeroDDTdaFatturare counts a D.d.T row only while its RcodDDT is Null and
    ''' Sospesa is false.
    ''' </summary>
    Public RcodDDT As Long
    Public RcodVettore As Long
    Public Colli As Double
    Public AspettoEsterioreBeni As String
    Public TrasportoAmezzo As String
    Public Sospesa As Boolean
    Public RcodPagamento As Long
    Public luogoDestinazione As String 'indirizzo e luogo che va sul ddt 
    Public Saldo As Boolean
    Public CausaleTrasporto As String
    Public ToTSconto As Double
    Public PercSconto As Double
    ''' <summary>
    ''' All six names are Doubles, because the As clause applies to every name in the list.
    ''' </summary>
    Public ScorporoIva1, ScorporoIva2, ScorporoIva3, PercScorporoIva1, PercScorporoIva2, PercScorporoIva3 As Double
    Public TOTImporto As Double
    ''' <summary>
    ''' Vettore and Pagamento are display names that CercaStampa reads from the joined Vettori and
    ''' ModalitaPagamento tables. Neither InserisciFattura nor ModificaDocumento writes them.
    ''' </summary>
    Public Vettore As String
    Public Pagamento As String

    ''' <summary>
    ''' Binds the lines of one document to the grid through a BindingSource. The adapter fills from
    ''' the shared connection and leaves it in the state it found it. The column order matches
    ''' LoadRigheCampi and CaricaLisaRigheStampa.
    ''' </summary>
    Sub CaricaDataGridRIghe(ByVal codDocumento As Long, ByVal DG As System.Windows.Forms.DataGridView)
        Dim dt As New DataTable
        strsql = "SELECT rcodarticolo,CodiceArticolo,Descrizione,UnitaMisura,quantita,prezzo  ,Sconto1,Sconto2,importo,iva FROM RigheDocumento  where rCoDdocumento = " & codDocumento & ""
        Dim da As New OleDb.OleDbDataAdapter(strsql, myconnection)
        da.Fill(dt)
        Dim bs As New BindingSource
        bs.DataSource = dt
        DG.DataSource = bs
    End Sub
    ''' <summary>
    ''' Runs the same query as CaricaDataGridRIghe but returns the DataTable, so callers can read
    ''' the lines without a grid. An unknown document gives a table with its columns but no rows.
    ''' </summary>
    Function LoadRigheCampi(ByVal rCoDdocumento As Long) As DataTable
        Dim dt As New DataTable
        strsql = "SELECT rcodarticolo,CodiceArticolo,Descrizione,UnitaMisura,quantita,prezzo  ,Sconto1,Sconto2,importo,iva FROM RigheDocumento  where rCoDdocumento = " & rCoDdocumento & ""
        Dim da As New OleDb.OleDbDataAdapter(strsql, myconnection)
        da.Fill(dt)
        Return dt
    End Function

    ''' <summary>
    ''' Builds a query without running it. The query sums RigheCarico.Quantita per supplier by
    ''' joining TestataCarico through RcodFornitore to Anagrafiche and Articoli. The text is both
    ''' returned and left in strsql.
    ''' </summary>
    Function SQLCaricaListaRiepilogoOrdiniAnagrafiche(Optional ByVal RcodCliente As Long = 0, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "", Optional ByVal RcodArticolo As Long = 0) As String
        ' where 1 = 1 lets every optional filter below start with ' and ', whichever filters are
        ' present.
        strsql = "  SELECT Anagrafiche.Cognome, Anagrafiche.Nominativo, Anagrafiche.Descrizione, " & _
        " Sum(RigheCarico.Quantita) AS SommaDiQuantita" & _
        " FROM ((TestataCarico INNER JOIN RigheCarico ON " & _
        "    TestataCarico.CodDocumento = RigheCarico.RcodCarico) INNER JOIN Articoli ON RigheCarico.Rcodarticolo " & _
        " = Articoli.CodArticolo) INNER JOIN Anagrafiche ON TestataCarico.RcodFornitore = Anagrafiche.CodAnagrafica where 1 = 1 "

        ' Zero means no filter. The parameter hides the field of the same name, so the field's
        ' value plays no part here.
        If RCodCliente <> 0 Then
            strsql = strsql & " and Anagrafiche.CodAnagrafica = " & RcodCliente & " "
        End If
        If RcodArticolo <> 0 Then
            strsql &= " and RigheCarico.RcodArticolo =" & RcodArticolo & ""
        End If
        ' A missing bound becomes a very wide limit, so the BETWEEN clause is always present. For
        ' example, an empty DataInizio with a given DataFine yields cdate('01/01/1200') up to that
        ' end date.
        If DataInizio = "" Then DataInizio = "01/01/1200"
        If DataFine = "" Then DataFine = "31/12/5000"
        ' Apostrophes are doubled inside the literals, so an apostrophe in the text stays part of
        ' the Access string.
        strsql = strsql & " and TestataCarico.DataCarico between cdate('" & Replace(DataInizio, "'", "''") & "') and cdate('" & Replace(DataFine, "'", "''") & "')"
        ' Rows are grouped on the three name columns, so two suppliers with identical Cognome,
        ' Nominativo and Descrizione are summed together.
        strsql = strsql & " GROUP BY Anagrafiche.Cognome, Anagrafiche.Nominativo, Anagrafiche.Descrizione "

        Return strsql
    End Function

    Sub CaricaListaRiepilogoOrdiniAnagrafiche(ByVal lst As System.Windows.Forms.ListView, ByVal FRM As System.Windows.Forms.Form, Optional ByVal RcodCliente As Long = 0, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "", Optional ByVal RcodArticolo As Long = 0)
    End Sub

    ''' <summary>
    ''' Returns the next Progressivo for one document type as Max(Progressivo)+1 over rows of that
    ''' type. The aggregate always returns one row, so a type with no rows yields Null and becomes
    ''' 1. Existing numbers up to 41 give 42.
    ''' </summary>
    Function RestituisciProgresivo(ByVal tipoStampa As String) As Long
        ' With Resume Next, any failure falls through to the Err check at the end, which raises it
        ' again with this method named as the source.
        On Error Resume Next
        Dim res As Long
        strsql = "SELECT Max(Stampa.Progressivo) +1  AS MaxOfProgressivo FROM Stampa where tipostampa = ? "
        Dim MSCMD As New OleDb.OleDbCommand
        MSCMD.CommandType = CommandType.Text
        MSCMD.CommandText = strsql
        MSCMD.Connection = myconnection
        ' Appending an empty string turns a Nothing tipoStampa into "", so the parameter always
        ' carries a value.
        MSCMD.Parameters.AddWithValue("@tipoStampa", tipoStampa & "")
        Dim dtrLista As OleDb.OleDbDataReader = MSCMD.ExecuteReader()
        dtrLista.Read()
        If dtrLista.HasRows = True Then
            ' IIf evaluates both branches. Reading the DBNull value is harmless, and the Object
            ' result is converted to Long on assignment.
            res = IIf(IsDBNull(dtrLista("MaxOfProgressivo")) = True, 1, dtrLista("MaxOfProgressivo"))
        Else
            res = 1
        End If
        dtrLista.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_stampe.restituiscinumProgressivo", Err.Description)
            Exit Function
        Else
            Return res
        End If
    End Function

    ''' <summary>
    ''' Returns the OraBlocco value of the first ImpostazioniStampa row as text. It returns an empty
    ''' string when the column is Null or the table has no rows.
    ''' </summary>
    Function VerificaBloccoStampa() As String
        strsql = "SELECT * from ImpostazioniStampa"
        Dim cmd As New OleDb.OleDbCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        cmd.Connection = myconnection
        Dim RD As OleDb.OleDbDataReader = cmd.ExecuteReader()
        ' Only the first row is read; any other rows in the table are ignored.
        RD.Read()
        If RD.HasRows = True Then
            VerificaBloccoStampa = IIf(IsDBNull(RD("OraBlocco")) = True, "", RD("OraBlocco"))
        Else
            VerificaBloccoStampa = ""
        End If
        RD.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_stampe.verificaBloccolStampa", Err.Description)
            Exit Function
        Else
        End If
    End Function

    ''' <summary>
    ''' Counts Stampa rows of type 'D.d.T' that have Sospesa false and RcodDDT Null.
    ''' </summary>
    Function RestituisciNumeroDDTdaFatturare() As Long

        ' Any error jumps to the label at the end, so the function returns 0, its default value,
        ' instead of raising.
        On Error GoTo errorefunzioneagen
        ' This local variable keeps the query out of the shared strsql.
        Dim strsql As String
        strsql = " SELECT count(Stampa.CoDdocumento) as Numero FROM Stampa " & _
        " WHERE  rcodddt Is Null " & _
        "  AND ((Stampa.TipoStampa)='D.d.T') and sospesa = false "

        Dim MSCMD As New OleDb.OleDbCommand
        MSCMD.CommandType = CommandType.Text
        MSCMD.CommandText = strsql
        MSCMD.Connection = Me.myconnection
        Dim dtrLista As OleDb.OleDbDataReader = MSCMD.ExecuteReader()
        dtrLista.Read()
        ' COUNT always returns one row and a number, so the DBNull branch applies only if the
        ' provider returns Null.
        RestituisciNumeroDDTdaFatturare = IIf(IsDBNull(dtrLista("Numero")) = True, 0, dtrLista("Numero"))
        dtrLista.Close()
        Exit Function
errorefunzioneagen:
    End Function

    ''' <summary>
    ''' Inserts the public fields as one new Stampa row and returns the new CoDdocumento autonumber.
    ''' Two strings are built in step, the column list and the matching values list. Each item is
    ''' added only when its field holds a non-zero number, a non-empty string or True, so left-out
    ''' columns take their table defaults.
    ''' </summary>
    Function InserisciFattura() As Long
        ' This local strsql holds only the column list. It hides the shared variable, which is why
        ' the finished statement is written to Modulo1.strsql.
        Dim strsql As String = ""
        Dim aggregaF As String = ""
        ' RcodCliente is the only item added without a leading comma, so it is expected to be the
        ' first entry in both lists.
        If RcodCliente <> 0 Then
            strsql = strsql & "RCOdCliente"
            aggregaF = aggregaF & "" & RcodCliente & ""
        End If
        If tipoStampa <> "" Then
            strsql = strsql & ",tipoStampa"
            aggregaF = aggregaF & ",'" & Replace(tipoStampa, "'", "''") & "'"
        End If
        If Data <> "" Then
            strsql = strsql & ",data"
            aggregaF = aggregaF & ",cdate('" & Replace(Data, "'", "''") & "')"
        End If
        If Riferimento <> "" Then
            strsql = strsql & ",Riferimento"
            aggregaF = aggregaF & ",'" & Replace(Riferimento, "'", "''") & "'"
        End If
        If RcodDDT <> 0 Then
            strsql = strsql & ",RcodDDT"
            ' From here on, most numeric fields are written as quoted text produced with the
            ' current culture. For example, 12.5 becomes '12.5', or '12,5' where the decimal
            ' separator is a comma.
            aggregaF = aggregaF & ",'" & RcodDDT & "'"
        End If
        If PercSconto <> 0 Then
            strsql = strsql & ",PercSconto"
            aggregaF = aggregaF & ",'" & PercSconto & "'"
        End If
        If ToTSconto <> 0 Then
            strsql = strsql & ",ToTSconto"
            aggregaF = aggregaF & ",'" & ToTSconto & "'"
        End If

        ' Booleans are added only when True, so a False field relies on the column default at
        ' insert.
        If Pagato = True Then
            strsql = strsql & ",Pagato"
            aggregaF = aggregaF & ",True"
        End If
        If Note <> "" Then
            strsql = strsql & ",[Note]"
            aggregaF = aggregaF & ",'" & Replace(Note, "'", "''") & "'"
        End If
        If UsoInterno <> "" Then
            strsql = strsql & ",UsoInterno"
            aggregaF = aggregaF & ",'" & Replace(UsoInterno, "'", "''") & "'"
        End If
        If TOTImponibile <> 0 Then
            strsql = strsql & ",TOTImponibile"
            aggregaF = aggregaF & ",'" & TOTImponibile & "'"
        End If
        If TotIva <> 0 Then
            strsql = strsql & ",TotIva"
            aggregaF = aggregaF & ",'" & TotIva & "'"
        End If
        If SpeseSpedizione <> 0 Then
            strsql = strsql & ",SpeseSpedizione"
            aggregaF = aggregaF & ",'" & SpeseSpedizione & "'"
        End If
        If Iva1 <> "" Then
            strsql = strsql & ",Iva1"
            aggregaF = aggregaF & ",'" & Replace(Iva1, "'", "''") & "'"
        End If
        If Iva2 <> "" Then
            strsql = strsql & ",Iva2"
            aggregaF = aggregaF & ",'" & Replace(Iva2, "'", "''") & "'"
        End If
        If Iva3 <> "" Then
            strsql = strsql & ",Iva3"
            aggregaF = aggregaF & ",'" & Replace(Iva3, "'", "''") & "'"
        End If
        If Iva4 <> "" Then
            strsql = strsql & ",Iva4"
            aggregaF = aggregaF & ",'" & Replace(Iva4, "'", "''") & "'"
        End If
        If TotIva1 <> 0 Then
            strsql = strsql & ",TotIva1"
            aggregaF = aggregaF & ",'" & TotIva1 & "'"
        End If
        If TOtIva2 <> 0 Then
            strsql = strsql & ",TotIva2"
            aggregaF = aggregaF & ",'" & TOtIva2 & "'"
        End If
        If TotIva3 <> 0 Then
            strsql = strsql & ",TotIva3"
            aggregaF = aggregaF & ",'" & TotIva3 & "'"
        End If
        If TotIva4 <> 0 Then
            strsql = strsql & ",TotIva4"
            aggregaF = aggregaF & ",'" & TotIva4 & "'"
        End If
        If TotaleFattura <> 0 Then
            strsql = strsql & ",TotaleFattura"
            aggregaF = aggregaF & ",'" & TotaleFattura & "'"
        End If

        If RcodVettore <> 0 Then
            strsql = strsql & ",RcodVettore"
            ' RcodVettore and RcodPagamento go in unquoted, like RcodCliente, while the other
            ' numeric fields are quoted.
            aggregaF = aggregaF & "," & RcodVettore & ""
        End If
        If Colli <> 0 Then
            strsql = strsql & ",Colli"
            aggregaF = aggregaF & ",'" & Colli & "'"
        End If
        If RcodPagamento <> 0 Then
            strsql = strsql & ",RcodPagamento"
            aggregaF = aggregaF & "," & RcodPagamento & ""
        End If
        If AspettoEsterioreBeni <> "" Then
            strsql = strsql & ",AspettoEsterioreBeni"
            ' AspettoEsterioreBeni is sent as the only ? placeholder and bound at execution. OleDb
            ' parameters are positional, so this must stay the only ? in the statement.
            aggregaF = aggregaF & ",?"
        End If
        If TrasportoAmezzo <> "" Then
            strsql = strsql & ",TrasportoAmezzo"
            aggregaF = aggregaF & ",'" & Replace(TrasportoAmezzo, "'", "''") & "'"
        End If
        If luogoDestinazione <> "" Then
            strsql = strsql & ",luogoDestinazione"
            aggregaF = aggregaF & ",'" & Replace(luogoDestinazione, "'", "''") & "'"
        End If
        If CausaleTrasporto <> "" Then
            strsql = strsql & ",CausaleTrasporto"
            aggregaF = aggregaF & ",'" & Replace(CausaleTrasporto, "'", "''") & "'"
        End If
        If Sospesa = True Then
            strsql = strsql & ",Sospesa"
            aggregaF = aggregaF & ",true"
        End If
        If Saldo = True Then
            strsql = strsql & ",Saldo"
            aggregaF = aggregaF & ",true"
        End If
        If ScorporoIva1 <> 0 Then
            strsql = strsql & ",ScorporoIva1"
            aggregaF = aggregaF & ",'" & ScorporoIva1 & "'"
        End If
        If ScorporoIva2 <> 0 Then
            strsql = strsql & ",ScorporoIva2"
            aggregaF = aggregaF & ",'" & ScorporoIva2 & "'"
        End If
        If ScorporoIva3 <> 0 Then
            strsql = strsql & ",ScorporoIva3"
            aggregaF = aggregaF & ",'" & ScorporoIva3 & "'"
        End If
        If PercScorporoIva1 <> 0 Then
            strsql = strsql & ",PercScorporoIva1"
            aggregaF = aggregaF & ",'" & PercScorporoIva1 & "'"
        End If
        If PercScorporoIva2 <> 0 Then
            strsql = strsql & ",PercScorporoIva2"
            aggregaF = aggregaF & ",'" & PercScorporoIva2 & "'"
        End If
        If PercScorporoIva3 <> 0 Then
            strsql = strsql & ",PercScorporoIva3"
            aggregaF = aggregaF & ",'" & PercScorporoIva3 & "'"
        End If

        If TOTImporto <> 0 Then
            strsql = strsql & ",TOTImporto"
            aggregaF = aggregaF & ",'" & TOTImporto & "'"
        End If
        ' Progressivo is always written. When it is 0, it is fetched first through
        ' RestituisciProgresivo on the same connection, which gives Max+1 for tipoStampa or 1 for
        ' a new type.
        If Progressivo = 0 Then Progressivo = Val(RestituisciProgresivo(tipoStampa))
        strsql = strsql & ",Progressivo"
        aggregaF = aggregaF & ",'" & Progressivo & "'"


        ' For example, client 7 and tipoStampa Fattura, the first of its type, give insert into
        ' Stampa (RCOdCliente,tipoStampa,Progressivo)values(7,'Fattura','1').
        Modulo1.strsql = "insert into Stampa (" & strsql & ")values(" & aggregaF & ")"


        Dim MSCmd As New OleDb.OleDbCommand(Modulo1.strsql, myconnection)
        ' The unnamed parameter fills the ? added for AspettoEsterioreBeni. It is added under the
        ' same condition, so the number of placeholders and parameters matches.
        If AspettoEsterioreBeni <> "" Then MSCmd.Parameters.Add("", OleDb.OleDbType.VarChar).Value = AspettoEsterioreBeni
        MSCmd.ExecuteNonQuery()

        ' @@IDENTITY reports the last autonumber created on this connection, so it has to run on
        ' myconnection right after the insert.
        Dim MSCmd1 As New OleDb.OleDbCommand("SELECT@@IDENTITY", myconnection)

        ' CInt narrows the result to Integer before it is widened to the Long return type.
        Return CInt(MSCmd1.ExecuteScalar())
    End Function

    ''' <summary>
    ''' Rewrites the Stampa row whose key is CodDocumento from the public fields.
    ''' </summary>
    Sub ModificaDocumento(ByVal CodDocumento As Long)
        Dim update As Boolean = False
        If update = True Then
            strsql = "Update Stampa set RcodCliente=?,Data=?, Riferimento=?, tipoStampa=?, [Note]=?, " & _
                    " UsoInterno=?, TOTImponibile=?, SpeseSpedizione=?, Iva1=?, Iva2=?, Iva3=?, Iva4=?, " & _
                    " TotIva1=?, TOtIva2=?, TotIva3=?, TotIva4=?, TotaleFattura=?, Progressivo=?, TotIva=?, " & _
                    " Pagato=?, RcodDDT=?, RcodVettore=?, Colli=?, AspettoEsterioreBeni=?, " & _
                    " TrasportoAmezzo=?, Sospesa=?, RcodPagamento=?, luogoDestinazione=?, Saldo=?, CausaleTrasporto=?, ToTSconto=?, PercSconto=?, ScorporoIva1=?, ScorporoIva2=?, " & _
                    " ScorporoIva3=?, PercScorporoIva1=?, PercScorporoIva2=?, PercScorporoIva3=? where CodDocumento=" & CodDocumento & ""
            Dim cmd As New OleDb.OleDbCommand(strsql, myconnection)
            With cmd
                .Parameters.Add("", OleDb.OleDbType.Integer).Value = RcodCliente
                .Parameters.Add("", OleDb.OleDbType.VarChar).Value = Data
                .Parameters.Add("", OleDb.OleDbType.VarChar).Value = Riferimento
                .Parameters.Add("", OleDb.OleDbType.VarChar).Value = tipoStampa
                .Parameters.Add("", OleDb.OleDbType.VarChar).Value = Note
                .Parameters.Add("", OleDb.OleDbType.VarChar).Value = UsoInterno
                .Parameters.Add("", OleDb.OleDbType.Double).Value = TOTImponibile
                .Parameters.Add("", OleDb.OleDbType.Double).Value = SpeseSpedizione
                .Parameters.Add("", OleDb.OleDbType.VarChar).Value = Iva1
                .Parameters.Add("", OleDb.OleDbType.VarChar).Value = Iva2
                .Parameters.Add("", OleDb.OleDbType.VarChar).Value = Iva3
                .Parameters.Add("", OleDb.OleDbType.VarChar).Value = Iva4
                .Parameters.Add("", OleDb.OleDbType.Double).Value = TotIva1
                .Parameters.Add("", OleDb.OleDbType.Double).Value = TOtIva2
                .Parameters.Add("", OleDb.OleDbType.Double).Value = TotIva3
                .Parameters.Add("", OleDb.OleDbType.Double).Value = TotIva4
                .Parameters.Add("", OleDb.OleDbType.Double).Value = TotaleFattura
                .Parameters.Add("", OleDb.OleDbType.Double).Value = Progressivo
                .Parameters.Add("", OleDb.OleDbType.Double).Value = TotIva
                .Parameters.Add("", OleDb.OleDbType.Boolean).Value = Pagato
                .Parameters.Add("", OleDb.OleDbType.SmallInt).Value = RcodDDT
                .Parameters.Add("", OleDb.OleDbType.SmallInt).Value = RcodVettore
                .Parameters.Add("", OleDb.OleDbType.Double).Value = Colli
                .Parameters.Add("", OleDb.OleDbType.VarChar).Value = AspettoEsterioreBeni
                .Parameters.Add("", OleDb.OleDbType.VarChar).Value = TrasportoAmezzo
                .Parameters.Add("", OleDb.OleDbType.Boolean).Value = Sospesa
                .Parameters.Add("", OleDb.OleDbType.SmallInt).Value = RcodPagamento
                .Parameters.Add("", OleDb.OleDbType.VarChar).Value = luogoDestinazione
                .Parameters.Add("", OleDb.OleDbType.Double).Value = Saldo
                .Parameters.Add("", OleDb.OleDbType.VarChar).Value = CausaleTrasporto
                .Parameters.Add("", OleDb.OleDbType.Double).Value = ToTSconto
                .Parameters.Add("", OleDb.OleDbType.Double).Value = PercSconto
                .Parameters.Add("", OleDb.OleDbType.Double).Value = ScorporoIva1
                .Parameters.Add("", OleDb.OleDbType.Double).Value = ScorporoIva2
                .Parameters.Add("", OleDb.OleDbType.Double).Value = ScorporoIva3
                .Parameters.Add("", OleDb.OleDbType.Double).Value = PercScorporoIva1
                .Parameters.Add("", OleDb.OleDbType.Double).Value = PercScorporoIva2
                .Parameters.Add("", OleDb.OleDbType.Double).Value = PercScorporoIva3
                .ExecuteNonQuery()
            End With
        Else
            ' Builds col=value, pairs for the columns. Empty strings and zero numbers become Null,
            ' and booleans become True or False. RcodCliente and SpeseSpedizione are skipped when
            ' zero, so their stored values stay as they are.
            Dim dStgSQL As String = "update Stampa SET "
            Dim campo As String
            '1 Codice anagrafica cliente
            If RcodCliente <> 0 Then
                campo = "RcodCliente"
                dStgSQL = dStgSQL + "" & campo & "=" & RcodCliente & ","
            End If
            If Data <> "" Then
                campo = "Data"
                ' Clearing Data to an empty string wipes the stored date: the column is set to
                ' Null rather than skipped.
                dStgSQL = dStgSQL + "" & campo & "=cdate('" & Replace(Data, "'", "''") & "'),"
            Else
                campo = "Data"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If Riferimento <> "" Then
                campo = "Riferimento"
                ' Apostrophes are doubled in every text literal, so l'ordine is written as
                ' 'l''ordine'.
                dStgSQL = dStgSQL + "" & campo & "='" & Replace(Riferimento, "'", "''") & "',"
            Else
                campo = "Riferimento"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If tipoStampa <> "" Then

                campo = "tipoStampa"
                dStgSQL = dStgSQL + "" & campo & "='" & Replace(tipoStampa, "'", "''") & "',"
            Else
                campo = "TipoStampa"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If

            If Note <> "" Then
                campo = "[Note]"
                dStgSQL = dStgSQL + "" & campo & "='" & Replace(Note, "'", "''") & "',"
            Else
                campo = "[Note]"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If UsoInterno <> "" Then
                campo = "UsoInterno"
                dStgSQL = dStgSQL + "" & campo & "='" & Replace(UsoInterno, "'", "''") & "',"
            Else
                campo = "UsoInterno"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If TOTImponibile <> 0 Then
                campo = "TOTImponibile"
                dStgSQL = dStgSQL + "" & campo & "='" & TOTImponibile & "',"
            Else
                campo = "TOTImponibile"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If SpeseSpedizione <> 0 Then
                campo = "SpeseSpedizione"
                dStgSQL = dStgSQL + "" & campo & "='" & SpeseSpedizione & "',"
            End If
            If Iva1 <> "" Then
                campo = "Iva1"
                dStgSQL = dStgSQL + "" & campo & "='" & Replace(Iva1, "'", "''") & "',"
            Else
                campo = "iva1"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If Iva2 <> "" Then
                campo = "Iva2"
                dStgSQL = dStgSQL + "" & campo & "='" & Replace(Iva2, "'", "''") & "',"
            Else
                campo = "Iva2"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If Iva3 <> "" Then
                campo = "Iva3"
                dStgSQL = dStgSQL + "" & campo & "='" & Replace(Iva3, "'", "''") & "',"
            Else
                campo = "Iva3"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If Iva4 <> "" Then
                campo = "Iva4"
                dStgSQL = dStgSQL + "" & campo & "='" & Replace(Iva4, "'", "''") & "',"
            Else
                campo = "Iva4"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If TotIva1 <> 0 Then
                campo = "TotIva1"
                dStgSQL = dStgSQL + "" & campo & "='" & TotIva1 & "',"
            Else
                campo = "Totiva1"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If TOtIva2 <> 0 Then
                campo = "TOtIva2"
                dStgSQL = dStgSQL + "" & campo & "='" & TOtIva2 & "',"
            Else
                campo = "Totiva2"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If TotIva3 <> 0 Then
                campo = "TotIva3"
                dStgSQL = dStgSQL + "" & campo & "='" & TotIva3 & "',"
            Else
                campo = "Totiva3"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If TotIva4 <> 0 Then
                campo = "TotIva4"
                dStgSQL = dStgSQL + "" & campo & "='" & TotIva4 & "',"
            Else
                campo = "Totiva4"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If TotaleFattura <> 0 Then
                campo = "TotaleFattura"
                dStgSQL = dStgSQL + "" & campo & "='" & TotaleFattura & "',"
            Else
                campo = "TotaleFattura"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If Progressivo <> 0 Then
                campo = "Progressivo"
                ' Progressivo, RcodDDT, RcodVettore, Colli and RcodPagamento are written unquoted,
                ' like RcodCliente. The remaining numeric fields are written as quoted text.
                dStgSQL = dStgSQL + "" & campo & "=" & Progressivo & ","
            Else
                campo = "Progressivo"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If TotIva <> 0 Then
                campo = "TotIva"
                dStgSQL = dStgSQL + "" & campo & "='" & TotIva & "',"
            Else
                campo = "Totiva"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If Pagato = True Then
                campo = "Pagato"
                dStgSQL = dStgSQL + "" & campo & "=True,"
            Else
                campo = "Pagato"
                dStgSQL = dStgSQL + "" & campo & "=False,"

            End If
            If RcodDDT <> 0 Then
                campo = "RcodDDT"
                dStgSQL = dStgSQL + "" & campo & "=" & RcodDDT & ","
            Else
                campo = "RcodDDT"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If RcodVettore <> 0 Then
                campo = "RcodVettore"
                dStgSQL = dStgSQL + "" & campo & "=" & RcodVettore & ","
            Else
                campo = "RcodVettore"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If Colli <> 0 Then
                campo = "Colli"
                dStgSQL = dStgSQL + "" & campo & "=" & Colli & ","
            Else
                campo = "Colli"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If AspettoEsterioreBeni <> "" Then
                campo = "AspettoEsterioreBeni"
                dStgSQL = dStgSQL + "" & campo & "='" & Replace(AspettoEsterioreBeni, "'", "''") & "',"
            Else
                campo = "AspettoEsterioreBeni"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If TrasportoAmezzo <> "" Then
                campo = "TrasportoAmezzo"
                dStgSQL = dStgSQL + "" & campo & "='" & Replace(TrasportoAmezzo, "'", "''") & "',"
            Else
                campo = "TrasportoAmezzo"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If Sospesa = True Then
                campo = "Sospesa"
                dStgSQL = dStgSQL + "" & campo & "=True,"
            Else
                campo = "Sospesa"
                dStgSQL = dStgSQL + "" & campo & "=False,"

            End If
            If RcodPagamento <> 0 Then
                campo = "RcodPagamento"
                dStgSQL = dStgSQL + "" & campo & "=" & RcodPagamento & ","
            Else
                campo = "RcodPagamento"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If luogoDestinazione <> "" Then
                campo = "luogoDestinazione"
                dStgSQL = dStgSQL + "" & campo & "='" & Replace(luogoDestinazione, "'", "''") & "',"
            Else
                campo = "luogoDestinazione"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If Saldo = True Then
                campo = "Saldo"
                dStgSQL = dStgSQL + "" & campo & "=True,"
            Else
                campo = "Saldo"
                dStgSQL = dStgSQL + "" & campo & "=False,"

            End If
            If CausaleTrasporto <> "" Then
                campo = "CausaleTrasporto"
                dStgSQL = dStgSQL + "" & campo & "='" & Replace(CausaleTrasporto, "'", "''") & "',"
            Else
                campo = "CausaleTrasporto"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If ToTSconto <> 0 Then
                campo = "ToTSconto"
                dStgSQL = dStgSQL + "" & campo & "='" & ToTSconto & "',"
            Else
                campo = "ToTSconto"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If PercSconto <> 0 Then
                campo = "PercSconto"
                dStgSQL = dStgSQL + "" & campo & "='" & PercSconto & "',"
            Else
                campo = "PercSconto"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If ScorporoIva1 <> 0 Then
                campo = "ScorporoIva1"
                dStgSQL = dStgSQL + "" & campo & "='" & ScorporoIva1 & "',"
            Else
                campo = "ScorporoIva1"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If ScorporoIva2 <> 0 Then
                campo = "ScorporoIva2"
                dStgSQL = dStgSQL + "" & campo & "='" & ScorporoIva2 & "',"
            Else
                campo = "ScorporoIva2"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If ScorporoIva3 <> 0 Then
                campo = "ScorporoIva3"
                dStgSQL = dStgSQL + "" & campo & "='" & ScorporoIva3 & "',"
            Else
                campo = "ScorporoIva3"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If PercScorporoIva1 <> 0 Then
                campo = "PercScorporoIva1"
                dStgSQL = dStgSQL + "" & campo & "='" & PercScorporoIva1 & "',"
            Else
                campo = "PercScorporoIva1"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If PercScorporoIva2 <> 0 Then
                campo = "PercScorporoIva2"
                dStgSQL = dStgSQL + "" & campo & "='" & PercScorporoIva2 & "',"
            Else
                campo = "PercScorporoIva2"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If PercScorporoIva3 <> 0 Then
                campo = "PercScorporoIva3"
                dStgSQL = dStgSQL + "" & campo & "='" & PercScorporoIva3 & "',"
            Else
                campo = "PercScorporoIva3"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            If TOTImporto <> 0 Then
                campo = "TOTImporto"
                dStgSQL = dStgSQL + "" & campo & "='" & TOTImporto & "',"
            Else
                campo = "TOTImporto"
                dStgSQL = dStgSQL + "" & campo & "=Null,"

            End If
            ' Each pair ends with a comma, and the TOTImporto branch always adds one, so the text
            ' always ends in ','. Mid keeps the first Len-1 characters, so 'update Stampa SET
            ' X=Null,' (25 characters) becomes 24 characters.
            dStgSQL = Mid(dStgSQL, 1, Len(dStgSQL) - 1)
            ' The key is appended as a number, so the statement touches only rows whose
            ' CodDocumento equals the argument.
            strsql = dStgSQL + " where CodDocumento = " & CodDocumento & ""
            Dim MSCMD As New OleDb.OleDbCommand(strsql, myconnection)
            MSCMD.ExecuteNonQuery()
        End If

    End Sub

    ''' <summary>
    ''' Writes CodRicerca into the codricerca column of the Stampa row with the smallest
    ''' coddocumento, whichever document that is. If the table has no rows, nothing changes.
    ''' </summary>
    Sub ImmettiCampoRicerca(ByVal CodRicerca As Long)
        strsql = "Update Stampa set codricerca =" & CodRicerca & " where  stampa.coddocumento =(select  min(coddocumento) from stampa)"
        Dim MSCmd As New OleDb.OleDbCommand(strsql, myconnection)
        MSCmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Rebuilds lst as a grouped detail list of Stampa rows, optionally filtered by type, client
    ''' and date range, and ordered by type and then date.
    ''' </summary>
    Sub CaricaListaStampe(ByVal lst As System.Windows.Forms.ListView, ByVal FRM As System.Windows.Forms.Form, ByVal TipoStampa As String, Optional ByVal rcodCliente As Long = 0, Optional ByVal dataInizio As String = "", Optional ByVal dataFine As String = "")
        Dim LVitem As ListViewItem
        Dim LvSub As ListViewItem.ListViewSubItem
        Dim i As Integer


        lst.View = View.Details
        lst.Groups.Clear()
        lst.Columns.Clear()

        FRM.Text = "Lista Stampe"

        lst.Items.Clear()
        lst.ShowGroups = True

        ' Width 0 hides the first column, which holds CoDdocumento as the item text so callers can
        ' find the document behind a selected row.
        lst.Columns.Add("Codice", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Tipo Stampa", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Cliente", 150, HorizontalAlignment.Left)
        lst.Columns.Add("Data", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Imponibile", 100, HorizontalAlignment.Right)
        lst.Columns.Add("Tot Iva", 80, HorizontalAlignment.Right)
        lst.Columns.Add("Tot Stampa", 80, HorizontalAlignment.Right)

        ' Group order matters, because the Select Case below assigns groups by index 0, 1 and 2.
        lst.Groups.Add(New ListViewGroup("Preventivo"))
        lst.Groups.Add(New ListViewGroup("Fattura"))
        lst.Groups.Add(New ListViewGroup("DDT"))


        Dim cmd As New OleDb.OleDbCommand
        cmd.CommandType = CommandType.Text
        ' The LEFT JOIN keeps documents whose client is missing from Anagrafiche. Their Nominativo
        ' is Null and shows as empty text.
        strsql = "SELECT Stampa.TOTImponibile,Stampa.TotIva,Stampa.CoDdocumento,Stampa.TipoStampa," & _
            " Anagrafiche.Nominativo, Stampa.TotaleFattura,  Stampa.data" & _
            " FROM Stampa LEFT JOIN Anagrafiche ON Stampa.RcodCliente = anagrafiche.CodAnagrafica where 1=1"
        If TipoStampa <> "" Then
            strsql = strsql & " and tipostampa = ?"
            ' OleDb parameters are positional, so they are added in the order their ? marks
            ' appear: type first, then the two dates.
            cmd.Parameters.AddWithValue("@TipoStampa", TipoStampa)
        End If
        If rcodCliente <> 0 Then
            strsql = strsql & " and rcodcliente =" & rcodCliente & ""
        End If

        ' Dates are filtered only when at least one bound is given, and the missing bound is
        ' widened. For example, giving only dataFine yields 01/01/1000 up to dataFine.
        If dataInizio <> "" Or dataFine <> "" Then
            If dataInizio = "" Then dataInizio = "01/01/1000"
            If dataFine = "" Then dataFine = "31/12/3000"
            strsql = strsql & " and data between cdate(?) and cdate(?)"
            cmd.Parameters.AddWithValue("@dataInizio", dataInizio)
            cmd.Parameters.AddWithValue("@dataFine", dataFine)
        End If
        strsql = strsql & " oRDER  by tipostampa,data"
        cmd.CommandText = strsql
        cmd.Connection = myconnection

        Dim oRD As OleDb.OleDbDataReader

        oRD = cmd.ExecuteReader()
        ' An empty result leaves the list with its columns and groups but no items, and the form
        ' title has already changed.
        If oRD.HasRows = False Then
            oRD.Close()
            Exit Sub
        End If

        While oRD.Read()
            With oRD
                ' The item text is the document key, so it lands in the hidden first column.
                LVitem = lst.Items.Add(.Item("CoDdocumento"))
                LvSub = LVitem.SubItems.Add(.Item("TipoStampa") & "")
                LvSub = LVitem.SubItems.Add(.Item("Nominativo") & "")
                LvSub = LVitem.SubItems.Add(.Item("Data") & "")
                ' A Null Imponibile or Tot Iva shows as empty text, while a Null total shows 0.
                LvSub = LVitem.SubItems.Add(IIf(IsDBNull(.Item("TOTImponibile")) = True, "", .Item("TOTImponibile")))
                LvSub = LVitem.SubItems.Add(IIf(IsDBNull(.Item("TotIva")) = True, "", .Item("TotIva")))
                LvSub = LVitem.SubItems.Add(IIf(IsDBNull(.Item("TotaleFattura")) = True, 0, .Item("TotaleFattura")))
                ' Rows whose type matches none of the three resource strings stay outside every
                ' group.
                Select Case .Item("TipoStampa") & ""
                    Case My.Resources._FRM_Stampe.Preventivo
                        ' i counts the items added in this loop. Items was cleared above, so
                        ' lst.Items(i) is the item just added.
                        lst.Items(i).Group = lst.Groups(0)
                    Case My.Resources._FRM_Stampe.Fattura
                        lst.Items(i).Group = lst.Groups(1)
                    Case My.Resources._FRM_Stampe.DPointdPointT
                        lst.Items(i).Group = lst.Groups(2)
                End Select
            End With
            i = i + 1
        End While
        oRD.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "clsstampe.listastampe", Err.Description)
            Exit Sub
        Else
        End If
        Exit Sub
    End Sub

    ''' <summary>
    ''' Loads one Stampa row into the public members. When no row matches, the members keep their
    ''' previous values.
    ''' </summary>
    Sub CercaStampa(ByVal codice As Long)
        Dim MSCmd As New OleDb.OleDbCommand
        Dim oRD As OleDb.OleDbDataReader
        MSCmd.CommandType = CommandType.Text
        ' Vettori is RIGHT JOINed to the Stampa block, so the document row comes back even without
        ' a carrier. Vettori.Nominativo is aliased to vettore so it does not clash with
        ' Anagrafiche.Nominativo from Anagrafiche.*.
        strsql = "SELECT Anagrafiche.*, Stampa.*, Stampa.Progressivo AS progressivo, Vettori.Nominativo AS vettore, " & _
            " Vettori.CodVettore, ModalitaPagamento.ModalitaPagamento, ModalitaPagamento.CodPagamento " & _
            " FROM Vettori RIGHT JOIN ((Stampa LEFT JOIN Anagrafiche ON Stampa.RcodCliente = " & _
            " anagrafiche.CodAnagrafica) LEFT JOIN ModalitaPagamento ON Stampa.RcodPagamento = " & _
            " ModalitaPagamento.CodPagamento) ON Vettori.CodVettore = Stampa.RcodVettore " & _
            "  where CoDdocumento = " & codice & ""
        MSCmd.CommandText = strsql
        MSCmd.Connection = myconnection
        oRD = MSCmd.ExecuteReader()
        oRD.Read()
        If oRD.HasRows = False Then
            oRD.Close()
            Exit Sub
        End If

        With oRD
            ' The client code comes from the joined Anagrafiche row, so a RcodCliente that has no
            ' Anagrafiche record loads as 0.
            Me.RcodCliente = IIf(IsDBNull(.Item("CodAnagrafica")) = True, 0, .Item("CodAnagrafica"))
            Me.Riferimento = IIf(IsDBNull(.Item("riferimento")) = True, "", .Item("riferimento"))
            Me.tipoStampa = .Item("tipoStampa") & ""
            Me.Note = .Item("Note") & ""
            Me.UsoInterno = .Item("UsoInterno") & ""
            Me.TOTImponibile = IIf(IsDBNull(.Item("TOTImponibile")) = True, 0, .Item("TOTImponibile"))
            Me.SpeseSpedizione = IIf(IsDBNull(.Item("SpeseSpedizione")) = True, 0, .Item("SpeseSpedizione"))
            Me.Iva1 = IIf(IsDBNull(.Item("Iva1")) = True, "", .Item("Iva1"))
            Me.Iva2 = IIf(IsDBNull(.Item("Iva2")) = True, "", .Item("Iva2"))
            Me.Iva3 = IIf(IsDBNull(.Item("Iva3")) = True, "", .Item("Iva3"))
            Me.Iva4 = IIf(IsDBNull(.Item("Iva4")) = True, "", .Item("Iva4"))
            Me.TotIva1 = IIf(IsDBNull(.Item("TotIva1")) = True, 0, .Item("TotIva1"))
            Me.TOtIva2 = IIf(IsDBNull(.Item("TOtIva2")) = True, 0, .Item("TOtIva2"))
            Me.TotIva3 = IIf(IsDBNull(.Item("TotIva3")) = True, 0, .Item("TotIva3"))
            Me.TotIva4 = IIf(IsDBNull(.Item("TotIva4")) = True, 0, .Item("TotIva4"))
            Me.TotaleFattura = IIf(IsDBNull(.Item("TotaleFattura")) = True, 0, .Item("TotaleFattura"))
            Me.Progressivo = IIf(IsDBNull(.Item("Progressivo")) = True, 0, .Item("Progressivo"))
            ' Data comes back as a date value and becomes text in the current culture's format
            ' when assigned to the String field.
            Me.Data = IIf(IsDBNull(.Item("Data")) = True, "", .Item("Data"))
            Me.TotIva = IIf(IsDBNull(.Item("TotIva")) = True, 0, .Item("TotIva"))
            Me.Pagato = .Item("Pagato")
            Me.RcodVettore = IIf(IsDBNull(.Item("RcodVettore")) = True, 0, .Item("RcodVettore"))
            Me.Colli = IIf(IsDBNull(.Item("Colli")) = True, 0, .Item("Colli"))
            ' These values come only from the joined tables and are shown, not saved. Appending an
            ' empty string turns Null into "".
            Me.Vettore = oRD("Vettore") & ""
            Me.Sospesa = oRD("sospesa")
            Me.RcodPagamento = IIf(IsDBNull(.Item("RcodPagamento")) = True, 0, .Item("RcodPagamento"))
            Me.Pagamento = oRD("ModalitaPagamento") & ""
            Me.luogoDestinazione = oRD("LuogoDestinazione") & ""
            Me.CausaleTrasporto = oRD("CausaleTrasporto") & ""
            Me.TrasportoAmezzo = oRD("TrasportoAmezzo") & ""
            Me.AspettoEsterioreBeni = oRD("aspettoesteriorebeni") & ""
            Me.PercSconto = IIf(IsDBNull(.Item("PercSconto")) = True, 0, .Item("PercSconto"))
            Me.ToTSconto = IIf(IsDBNull(.Item("ToTSconto")) = True, 0, .Item("ToTSconto"))
            Me.TOTImporto = IIf(IsDBNull(.Item("TOTImporto")) = True, 0, .Item("TOTImporto"))
            Me.RcodDDT = IIf(IsDBNull(.Item("RcodDDT")) = True, 0, .Item("RcodDDT"))
            Me.Saldo = .Item("Saldo")
            Me.ScorporoIva1 = IIf(IsDBNull(.Item("ScorporoIva1")) = True, 0, .Item("ScorporoIva1"))
            Me.ScorporoIva2 = IIf(IsDBNull(.Item("ScorporoIva2")) = True, 0, .Item("ScorporoIva2"))
            Me.ScorporoIva3 = IIf(IsDBNull(.Item("ScorporoIva3")) = True, 0, .Item("ScorporoIva3"))
            Me.PercScorporoIva1 = IIf(IsDBNull(.Item("PercScorporoIva1")) = True, 0, .Item("PercScorporoIva1"))
            Me.PercScorporoIva2 = IIf(IsDBNull(.Item("PercScorporoIva2")) = True, 0, .Item("PercScorporoIva2"))
            Me.PercScorporoIva3 = IIf(IsDBNull(.Item("PercScorporoIva3")) = True, 0, .Item("PercScorporoIva3"))


        End With

        oRD.Close()
        oRD = Nothing

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)
            MSCmd = Nothing
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Appends the lines of document codice to lst without clearing it or adding columns, so the
    ''' caller must prepare the list. The sub-item order matches CaricaDataGridRIghe.
    ''' </summary>
    Sub CaricaLisaRigheStampa(ByVal codice As Long, ByVal lst As System.Windows.Forms.ListView)
        Dim LVitem As ListViewItem
        Dim LvSub As ListViewItem.ListViewSubItem
        Dim MSCmd As New OleDb.OleDbCommand
        Dim oRD As OleDb.OleDbDataReader
        MSCmd.CommandType = CommandType.Text
        strsql = "SELECT * FROM RigheDocumento  where rCoDdocumento = " & codice & ""
        MSCmd.CommandText = strsql
        MSCmd.Connection = myconnection
        oRD = MSCmd.ExecuteReader()
        If oRD.HasRows = False Then
            oRD.Close()
            Exit Sub
        End If

        While oRD.Read()
            With oRD
                ' A line with no rcodarticolo shows 0 as its item text.
                LVitem = lst.Items.Add(IIf(IsDBNull(.Item("rcodarticolo")) = True, 0, .Item("rcodarticolo")))
                LvSub = LVitem.SubItems.Add(.Item("CodiceArticolo") & "")
                LvSub = LVitem.SubItems.Add(.Item("Descrizione") & "")
                LvSub = LVitem.SubItems.Add(.Item("UnitaMisura") & "")
                LvSub = LVitem.SubItems.Add(.Item("quantita") & "")
                LvSub = LVitem.SubItems.Add(.Item("prezzo") & "")
                LvSub = LVitem.SubItems.Add(.Item("Sconto1") & "")
                LvSub = LVitem.SubItems.Add(.Item("Sconto2") & "")
                LvSub = LVitem.SubItems.Add(.Item("importo") & "")
                LvSub = LVitem.SubItems.Add(.Item("iva") & "")

            End With
        End While
        oRD.Close()
        oRD = Nothing

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)
            MSCmd = Nothing
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Returns the highest CoDdocumento in Stampa, or among rows with the given Progressivo when
    ''' that argument is non-zero. The aggregate always returns a row, and when nothing matches Max
    ''' gives Null and the result is 0.
    ''' </summary>
    Function RestituisciProgressivoCodStampa(Optional ByVal Progressivo As Long = 0) As Long
        Dim MSCmd As New OleDb.OleDbCommand
        Dim oRD As OleDb.OleDbDataReader
        MSCmd.CommandType = CommandType.Text
        strsql = "SELECT max(CoDdocumento)  as Progressivo from Stampa "
        If Progressivo <> 0 Then
            strsql = strsql & " where Progressivo = " & Progressivo & ""
        End If
        MSCmd.CommandText = strsql
        MSCmd.Connection = myconnection
        oRD = MSCmd.ExecuteReader()
        oRD.Read()
        If oRD.HasRows = False Then
            oRD.Close()
            RestituisciProgressivoCodStampa = 0
            Exit Function
        Else
            With oRD
                RestituisciProgressivoCodStampa = IIf(IsDBNull(.Item("Progressivo")) = True, 0, .Item("progressivo"))
            End With

            oRD.Close()
            oRD = Nothing

            If Err.Number <> 0 Then
                Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)
                MSCmd = Nothing
                Exit Function
            End If
        End If
    End Function

    ''' <summary>
    ''' Reads Progressivo + 1 from the first row of the given type that the reader returns. With no
    ''' rows of that type, the result is 0.
    ''' </summary>
    Function RestituisciProgressivo(ByVal TipoStampa As String) As Integer
        Dim MSCmd As New OleDb.OleDbCommand
        Dim oRD As OleDb.OleDbDataReader
        MSCmd.CommandType = CommandType.Text
        strsql = "SELECT Progressivo + 1  as Progressivo from Stampa where TipoStampa = ?"
        MSCmd.CommandText = strsql
        MSCmd.Connection = myconnection
        ' Appending an empty string passes "" instead of Nothing when no type is given.
        MSCmd.Parameters.AddWithValue("@TipoStampa", TipoStampa & "")
        oRD = MSCmd.ExecuteReader()
        oRD.Read()
        If oRD.HasRows = False Then
            oRD.Close()
            RestituisciProgressivo = 0
            Exit Function
        Else
            With oRD
                RestituisciProgressivo = .Item("Progressivo")
            End With

            oRD.Close()
            oRD = Nothing

            If Err.Number <> 0 Then
                Err.Raise(Err.Number, "cMagazino.RestituisciProgressivo", Err.Description)
                MSCmd = Nothing
                Exit Function
            End If
        End If
    End Function

    ''' <summary>
    ''' Deletes the document row first, then every line linked to it through RCoDdocumento.
    ''' </summary>
    Sub EliminaFattura(ByVal CodDocumento As Long)
        strsql = "DELETE * FROM Stampa where CoDdocumento = " & CodDocumento & ""
        Dim MSCmd As New OleDb.OleDbCommand(strsql, myconnection)
        MSCmd.ExecuteNonQuery()

        strsql = "DElete * from RigheDocumento where RCoDdocumento = " & CodDocumento & ""
        MSCmd = New OleDb.OleDbCommand(strsql, myconnection)
        MSCmd.ExecuteNonQuery()
    End Sub

    Sub EliminaRigaStampa(ByVal CodRIgaDOcumento As Long)
        Dim MSCmd As New OleDb.OleDbCommand(strsql, myconnection)
        ' Deletes a single line by its own key. The document row and its stored totals are left as
        ' they are.
        strsql = "DElete * from RigheDocumento where CodRIgaDOcumento = " & CodRIgaDOcumento & ""
        MSCmd = New OleDb.OleDbCommand(strsql, myconnection)
        MSCmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Opens the shared connection from strConn. If that throws, the exception is caught and the
    ''' object is still created, with a closed connection.
    ''' </summary>
    Sub New()
        Try
            myconnection.ConnectionString = strConn
            myconnection.Open()
        Catch ex As Exception
            ex.ToString()
            Exit Sub
        End Try

    End Sub
    ''' <summary>
    ''' No other member closes the connection, so the caller ends each instance's use with this
    ''' call.
    ''' </summary>
    Sub ChiudiConnessione()
        myconnection.Close()
    End Sub

End Class
