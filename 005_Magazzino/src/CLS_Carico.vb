' Holds the header of one goods-receipt document (a TestataCarico row) in public fields and moves
' it to and from the database over OleDb. The constructor builds one connection from strConn, and
' every method runs its SQL on that connection until ChiudiConnessione closes it. To create a
' header, fill the fields and call ImmettiTestataCarico, which returns the new key; to edit one,
' call CercaCarico with the key, change the fields and call Modifica with the same key.
' CaricaListaCarico fills a ListView with headers matching optional filters. Modifica, Cancella
' and ImmettiTestataCarico copy their SQL text into Modulo1.strsql before running it.
Imports System.data.OleDb

Public Class CLS_Carico
    Public RcodFornitore As Long
    Public RcodMagazzino As Long
    Public TipoDocumento As String
    Public NumDocumento As Long
    Public Totale As Double
    ''' <summary>
    ''' Kept as text and turned into a date by the database's cdate function in Modifica,
    ''' ImmettiTestataCarico and the list filter, so it must be in a form cdate accepts.
    ''' </summary>
    Public DataCarico As String
    Public NoteCarico As String
    Public TOTiva As Double
    Public Imponibile As Double
    Public Pagato As Boolean
    Public RcodPagamento As Long
    ''' <summary>
    ''' Magazzino and Fornitore are display descriptions that CercaCarico fills from the joined
    ''' Magazzino and Anagrafiche tables; no method writes them back.
    ''' </summary>
    Public Magazzino As String
    Public Fornitore As String
    Public DescPagamento As String
    Dim myconnection As OleDbConnection

    ''' <summary>
    ''' Builds an UPDATE for the header with key CodDocumento from the current field values. Zero
    ''' numbers and empty strings are written as Null, except an empty DataCarico, which leaves the
    ''' stored date as it is.
    ''' </summary>
    Sub Modifica(ByVal CodDocumento As Long)
        Dim comando As OleDbCommand
        Dim strsql As String
        Dim nomecampo As String

        strsql = "update TestataCarico SET "

        ' The date clause ends with its own comma, and the TipoDocumento clause that follows has
        ' none in front, so the SET list stays well formed whether or not a date is given.
        If DataCarico <> "" Then
            ' Quotes are doubled inside the field itself, so after the call the field holds the
            ' escaped text, for example l'uno becomes l''uno.
            DataCarico = Replace(DataCarico, "'", "''")
            nomecampo = "DataCarico"
            strsql = strsql & nomecampo & "=cdate('" & DataCarico & "'),"

        End If

        If TipoDocumento <> "" Then
            TipoDocumento = Replace(TipoDocumento, "'", "''")
            nomecampo = "TipoDocumento"
            strsql = strsql & nomecampo & "='" & TipoDocumento & "'"

        Else
            strsql = strsql & "TipoDocumento=Null"

        End If

        If NoteCarico <> "" Then
            NoteCarico = Replace(NoteCarico, "'", "''")
            nomecampo = "NoteCarico"
            strsql = strsql & "," & nomecampo & "='" & NoteCarico & "'"

        Else
            strsql = strsql & ",NoteCarico=Null"

        End If
        ' For the numeric fields, zero stands for no value: with Totale = 0 the clause is
        ' Totale=Null, not Totale=0.
        If RcodPagamento <> 0 Then
            nomecampo = "RcodPagamento"
            strsql = strsql & "," & nomecampo & "='" & RcodPagamento & "'"
        Else
            strsql = strsql & ",RcodPagamento=Null"

        End If
        If RcodFornitore <> 0 Then
            nomecampo = "RcodFornitore"
            strsql = strsql & "," & nomecampo & "='" & RcodFornitore & "'"
        Else
            strsql = strsql & ",RcodFornitore=Null"

        End If
        If RcodMagazzino <> 0 Then
            nomecampo = "RcodMagazzino"
            strsql = strsql & "," & nomecampo & "='" & RcodMagazzino & "'"
        Else
            strsql = strsql & ",RcodMagazzino=Null"

        End If
        If NumDocumento <> 0 Then
            nomecampo = "NumDocumento"
            strsql = strsql & "," & nomecampo & "='" & NumDocumento & "'"
        Else
            strsql = strsql & ",NumDocumento=Null"

        End If
        If Imponibile <> 0 Then
            nomecampo = "Imponibile"
            strsql = strsql & "," & nomecampo & "='" & Imponibile & "'"
        Else
            strsql = strsql & ",Imponibile=Null"

        End If

        If TOTiva <> 0 Then
            nomecampo = "TOTiva"
            strsql = strsql & "," & nomecampo & "='" & TOTiva & "'"
        Else
            strsql = strsql & ",TOTiva=Null"

        End If
        If Totale <> 0 Then
            nomecampo = "Totale"
            strsql = strsql & "," & nomecampo & "='" & Totale & "'"
        Else
            strsql = strsql & ",Totale=Null"

        End If
        ' Pagato is always written, as true or false, so it is never Null after an update.
        If Pagato = True Then
            nomecampo = "Pagato"
            strsql = strsql & "," & nomecampo & "=true"
        Else
            strsql = strsql & ",Pagato=false"
        End If
        strsql = strsql & " where CodDocumento = " & CodDocumento

        Modulo1.strsql = strsql

        comando = New OleDbCommand(strsql, myconnection)
        'Esegue query
        comando.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' Deletes the header with the given key; a key that matches no row runs without error and
    ''' deletes nothing.
    ''' </summary>
    Sub Cancella(ByVal CodDocumento As Long)
        Dim comando As OleDbCommand
        Dim strsql As String

        strsql = "Delete from TestataCarico where CodDocumento=" & CodDocumento
        Modulo1.strsql = strsql
        comando = New OleDbCommand(strsql, myconnection)
        'Esegue query
        comando.ExecuteNonQuery()

    End Sub
    ''' <summary>
    ''' Rebuilds the columns and rows of lst with one line per header, ordered by date. A zero code
    ''' or empty date skips that filter, and with no filters every header is listed.
    ''' </summary>
    Public Sub CaricaListaCarico(ByVal lst As ListView, ByVal FRM As System.Windows.Forms.Form, Optional ByVal CodMagazzino As Long = 0, Optional ByVal CodFornitore As Long = 0, Optional ByVal DataInizio As String = "", Optional ByVal DataFine As String = "")
        Dim comando As OleDbCommand
        Dim dr As OleDbDataReader
        Dim strsql As String
        Dim item As ListViewItem
        Dim subitem As ListViewItem.ListViewSubItem
        lst.Items.Clear()
        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = My.Resources._CLS_Carico.ListaArticoli
        ' The first column has width 0, so CodDocumento stays hidden but can be read back from the
        ' item text; the column order must match the order of the SubItems.Add calls below.
        lst.Columns.Add(My.Resources._FRM_Carico.CodRIgaDOcumento, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Carico.NumeroDocPoint, 75, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Carico.DataCarico, 75, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Carico.Contante, 75, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Carico.TipoDocumento, 95, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Carico.Fornitore, 95, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Carico.Magazzino, 95, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._FRM_Carico.Imponibile, 75, HorizontalAlignment.Right)
        lst.Columns.Add(My.Resources._FRM_Carico.TOTPointiva, 75, HorizontalAlignment.Right)
        lst.Columns.Add(My.Resources._FRM_Carico.Totale, 75, HorizontalAlignment.Right)
        lst.Columns.Add(My.Resources._FRM_Carico.Pagato, 75, HorizontalAlignment.Right)

        ' The right joins keep headers with no supplier or warehouse; their Nominativo and descmag
        ' then come back as DBNull and show as empty text.
        strsql = " SELECT TestataCarico.*, Anagrafiche.Nominativo, Magazzino.Descrizione as descmag " & _
            " FROM Magazzino RIGHT JOIN (Anagrafiche RIGHT JOIN TestataCarico ON Anagrafiche.CodAnagrafica = " & _
            " TestataCarico.RcodFornitore) ON Magazzino.CodMagazzino = TestataCarico.RcodMagazzino " & _
            "where 1 = 1 "


        If CodMagazzino <> 0 Then
            strsql = strsql & " and CodMagazzino = " & CodMagazzino & ""
        End If
        If CodFornitore <> 0 Then
            strsql = strsql & " and CodAnagrafica = " & CodFornitore & ""
        End If
        ' If only one date bound is given, the other is set to a far past or far future date, so
        ' the test becomes an open range with a single BETWEEN.
        If DataInizio <> "" Or DataFine <> "" Then
            If DataInizio = "" Then
                DataInizio = "01/01/1000"
            End If
            If DataFine = "" Then
                DataFine = "31/12/3000"
            End If
            strsql = strsql & " and DataCarico between cdate('" & Replace(DataInizio, "'", "''") & "') and cdate('" & Replace(DataFine, "'", "''") & "')"
        End If
        strsql = strsql & " order by DataCarico"
        comando = New OleDbCommand
        comando.CommandType = CommandType.Text
        comando.CommandText = strsql
        comando.Connection = myconnection

        dr = comando.ExecuteReader()

        While dr.Read()
            ' Concatenating with an empty string turns DBNull into empty text, so Null columns do
            ' not stop the loop.
            item = lst.Items.Add(dr.Item("CodDocumento") & "")

            subitem = item.SubItems.Add(dr.Item("NumDocumento") & "")
            subitem = item.SubItems.Add(dr.Item("DataCarico") & "")
            subitem = item.SubItems.Add(dr.Item("Contante") & "")
            subitem = item.SubItems.Add(dr.Item("TipoDocumento") & "")
            subitem = item.SubItems.Add(dr.Item("Nominativo") & "")
            subitem = item.SubItems.Add(dr.Item("descmag") & "")

            subitem = item.SubItems.Add(dr.Item("Imponibile") & "")
            subitem = item.SubItems.Add(dr.Item("TOTIva") & "")
            subitem = item.SubItems.Add(dr.Item("Totale") & "")
            subitem = item.SubItems.Add(dr.Item("Pagato") & "")
        End While

        dr.Close()

        ' After the reader is closed, any pending error in the Err object is raised again with
        ' this method's source text.
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, _
                        "cls-carico.caricalistaclaric", _
                        Err.Description)
        Else

        End If


    End Sub
    ''' <summary>
    ''' Loads the header with key CodCarico into the fields, including the supplier name and
    ''' warehouse description from the joins. If no row matches, the fields keep their earlier
    ''' values.
    ''' </summary>
    Sub CercaCarico(ByVal CodCarico As Long)
        Dim comando As OleDbCommand
        Dim dr As OleDbDataReader
        Dim strsql As String
        Dim item As ListViewItem
        Dim subitem As ListViewItem.ListViewSubItem
        strsql = "SELECT TestataCarico.*, Magazzino.Descrizione AS Magdesc, " & _
                    "Anagrafiche.Nominativo  " & _
                    "FROM Magazzino RIGHT JOIN (Anagrafiche RIGHT JOIN TestataCarico ON Anagrafiche.CodAnagrafica = " & _
                    " TestataCarico.RcodFornitore) ON Magazzino.CodMagazzino = TestataCarico.RcodMagazzino " & _
                    " WHERE  TestataCarico.CodDocumento = " & CodCarico


        comando = New OleDbCommand
        comando.CommandType = CommandType.Text
        comando.CommandText = strsql
        comando.Connection = myconnection

        dr = comando.ExecuteReader()

        If dr.HasRows = True Then
            dr.Read()
            ' Null numeric columns become 0, the same value Modifica and ImmettiTestataCarico
            ' treat as no value, so a header loaded and saved again keeps its Nulls.
            RcodFornitore = IIf(IsDBNull(dr.Item("RcodFOrnitore")), 0, dr.Item("RcodFOrnitore"))
            Fornitore = dr.Item("Nominativo") & ""
            Magazzino = dr.Item("Magdesc") & ""
            RcodMagazzino = IIf(IsDBNull(dr.Item("RcodMagazzino")), 0, dr.Item("rcodMagazzino"))
            TipoDocumento = dr.Item("TipoDocumento") & ""
            NumDocumento = IIf(IsDBNull(dr.Item("NumDOcumento")), 0, dr.Item("NumDOcumento"))
            Totale = IIf(IsDBNull(dr.Item("Totale")), 0, dr.Item("totale"))
            Imponibile = IIf(IsDBNull(dr.Item("Imponibile")), 0, dr.Item("Imponibile"))
            TOTiva = IIf(IsDBNull(dr.Item("TOTiva")), 0, dr.Item("TOTiva"))
            DataCarico = dr.Item("DataCarico") & ""
            NoteCarico = dr.Item("NoteCarico") & ""
            ' The column is turned into text and then converted back to Boolean on assignment.
            Pagato = dr.Item("Pagato") & ""
            RcodPagamento = IIf(IsDBNull(dr.Item("RcodPagamento")), 0, dr.Item("RcodPagamento"))
        End If

        dr.Close()

    End Sub

    ''' <summary>
    ''' Inserts a new header from the fields and returns the key the database assigned to it. Zero
    ''' numbers and empty strings leave their column out of the INSERT, so the table's defaults
    ''' apply.
    ''' </summary>
    Public Function ImmettiTestataCarico() As Long
        Dim comando As OleDbCommand
        Dim strsql As String
        Dim nomecampo As String
        Dim nomevalore As String
        Dim strColonne As String
        Dim strValori As String
        ' TipoDocumento is always the first column, so every later column and value can be added
        ' with a leading comma.
        TipoDocumento = Replace(TipoDocumento, "'", "''")
        nomecampo = "TipoDocumento"
        nomevalore = "'" & TipoDocumento & "'"
        strcolonne = nomecampo
        strvalori = nomevalore

        If RcodFornitore <> 0 Then
            nomecampo = "RcodFornitore"
            nomevalore = "'" & RcodFornitore & "'"
            strcolonne = strcolonne & "," & nomecampo
            strvalori = strvalori & "," & nomevalore
        End If


        If RcodPagamento <> 0 Then
            nomecampo = "RcodPagamento"
            nomevalore = "'" & RcodPagamento & "'"
            strcolonne = strcolonne & "," & nomecampo
            strvalori = strvalori & "," & nomevalore
        End If
        If RcodMagazzino <> 0 Then
            nomecampo = "RcodMagazzino"
            ' RcodMagazzino is written as a bare number, while the other numeric fields are
            ' wrapped in quotes.
            nomevalore = "" & RcodMagazzino & ""
            strcolonne = strcolonne & "," & nomecampo
            strvalori = strvalori & "," & nomevalore
        End If
        If NumDocumento <> 0 Then
            nomecampo = "NumDocumento"
            nomevalore = "'" & NumDocumento & "'"
            strcolonne = strcolonne & "," & nomecampo
            strvalori = strvalori & "," & nomevalore
        End If

        If Imponibile <> 0 Then
            nomecampo = "Imponibile"
            nomevalore = "'" & Imponibile & "'"
            strcolonne = strcolonne & "," & nomecampo
            strvalori = strvalori & "," & nomevalore
        End If
        If TOTiva <> 0 Then
            nomecampo = "TOTiva"
            nomevalore = "'" & TOTiva & "'"
            strcolonne = strcolonne & "," & nomecampo
            strvalori = strvalori & "," & nomevalore
        End If
        If Totale <> 0 Then
            nomecampo = "Totale"
            nomevalore = "'" & Totale & "'"
            strcolonne = strcolonne & "," & nomecampo
            strvalori = strvalori & "," & nomevalore
        End If
        If DataCarico <> "" Then
            nomecampo = "DataCarico"
            nomevalore = "cdate('" & Replace(DataCarico, "'", "''") & "')"
            strcolonne = strcolonne & "," & nomecampo
            strvalori = strvalori & "," & nomevalore
        End If
        If NoteCarico <> "" Then
            NoteCarico = Replace(NoteCarico, "'", "''")
            nomecampo = "NoteCarico"
            nomevalore = "'" & NoteCarico & "'"
            strcolonne = strcolonne & "," & nomecampo
            strvalori = strvalori & "," & nomevalore
        End If
        ' Both branches append Pagato in the same way, as its text form True or False, so the
        ' column is always present in the INSERT.
        If Pagato = True Then
            nomecampo = "Pagato"
            nomevalore = Pagato
            strcolonne = strcolonne & "," & nomecampo
            strvalori = strvalori & "," & nomevalore
        Else
            nomecampo = "Pagato"
            nomevalore = Pagato
            strcolonne = strcolonne & "," & nomecampo
            strvalori = strvalori & "," & nomevalore
        End If
        strsql = "insert into TestataCarico" & " (" & strcolonne & ")" & "values" & "(" & strvalori & ")"

        Modulo1.strsql = strsql
        comando = New OleDbCommand(strsql, myconnection)
        'Esegue query
        comando.ExecuteNonQuery()
        Dim cmd As OleDbCommand
        ' @@IDENTITY gives the last key generated on this connection, so it must run on
        ' myconnection right after the INSERT, before any other insert on the same connection.
        cmd = New OleDbCommand("SELECT@@IDENTITY", myconnection)
        Return CInt(cmd.ExecuteScalar)
    End Function
    ''' <summary>
    ''' Returns the highest CodDocumento in TestataCarico, or 1 when the table is empty. For keys 3
    ''' and 7 it returns 7; it does not add one.
    ''' </summary>
    Function RestituisciNumeroCarico() As Long
        Dim comando As New OleDbCommand
        Dim dr As OleDbDataReader
        comando.CommandType = CommandType.Text
        'selezione il massimo del codice documento
        strSQL = "select max(CodDocumento) as massimo from testataCarico"

        comando.CommandText = strSQL
        comando.Connection = myconnection
        dr = comando.ExecuteReader
        dr.Read()

        'Memorizza il massimo presente nel database 
        If Not dr.HasRows OrElse IsDBNull(dr.Item("Massimo")) Then
            RestituisciNumeroCarico = 1
        Else
            RestituisciNumeroCarico = dr.Item("Massimo")
        End If

        'Chiude la query 
        dr.Close()

    End Function
    ''' <summary>
    ''' With Connetti False the connection is created but left closed, and no method in this class
    ''' opens it, so every query method fails until it is opened.
    ''' </summary>
    Sub New(Optional ByVal Connetti As Boolean = True)
        myconnection = New OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        If Connetti = True Then
            myconnection.Open()
        End If
    End Sub
    ''' <summary>
    ''' Closes the connection shared by all the methods; later calls on this instance fail because
    ''' nothing here reopens it.
    ''' </summary>
    Sub ChiudiConnessione()
        myconnection.Close()
    End Sub
End Class
