' Reads and updates sale lines whose Movimento is 'Prova', and adds to the receipt total on their
' header, over one OleDb connection per instance. The constructor builds that connection from
' strConn and opens it unless Connetti is False. ChiudiConnessione closes it. CaricaListaProve
' fills a ListView with every 'Prova' line. CercaProva copies one line, picked by document code
' and order number, into the public fields. ModificaProva and AggiungiPagatoAtotScontrino write
' changes back.
Imports System.Data.OleDb

Public Class CLS_Prova
    ''' <summary>
    ''' Every query of this instance runs on this connection; it is created in New and closed only
    ''' by ChiudiConnessione.
    ''' </summary>
    Dim myconnection As OleDbConnection


    ''' <summary>
    ''' Filled by CercaProva from the matched row: Prezzo takes the row's Totale and Quantita its
    ''' Quantita, each set to 0 when the column is null.
    ''' </summary>
    Public Data As String
    Public Nominativo As String
    Public Descrizione As String
    Public Quantita As Long
    Public Prezzo As Double

    Public Sub CaricaListaProve(ByVal lst As ListView, ByVal FRM As Form)


        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = "Lista Prove"

        lst.Items.Clear()



        ' These two zero-width columns keep the document code and order number in each item
        ' without showing them; together they pick out one line, which is the pair CercaProva and
        ' ModificaProva take.
        lst.Columns.Add("rcodDocumento", 0, HorizontalAlignment.Left)
        lst.Columns.Add("numOrdine", 0, HorizontalAlignment.Left)
        lst.Columns.Add("Cliente", 150, HorizontalAlignment.Left)
        lst.Columns.Add("data Vendita", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Articolo", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Movimento", 100, HorizontalAlignment.Left)
        lst.Columns.Add("quantita", 100, HorizontalAlignment.Left)
        lst.Columns.Add("Totale", 100, HorizontalAlignment.Left)

        ' The inner joins keep only lines whose article and header both exist, while the left join
        ' keeps a line that has no matching customer, so Nominativo can be null.
        strsql = "SELECT Articoli.Descrizione, RigheSCarico.Movimento, " _
                    & "RigheSCarico.Quantita,  " _
                    & " RigheSCarico.Totale, " _
                    & " Anagrafiche.Nominativo, TestataSCarico.dataVendita, " _
                    & " RigheSCarico.RcodDocumento, RigheSCarico.NumOrdine FROM (Articoli INNER JOIN " _
                    & " (TestataSCarico INNER JOIN RigheSCarico ON TestataSCarico.CodDocumento =  " _
                    & " RigheSCarico.RcodDocumento) ON Articoli.CodArticolo = RigheSCarico.RcodArticolo) LEFT  " _
                    & " JOIN Anagrafiche ON TestataSCarico.RcodCLiente = anagrafiche.CodAnagrafica WHERE  " _
                    & "(((RigheSCarico.Movimento)='Prova'))"
        Dim cmd As OleDbCommand = New OleDbCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        cmd.Connection = myconnection
        Dim dlista As OleDbDataReader = cmd.ExecuteReader()

        While dlista.Read()

            ' The item text is RcodDocumento and the sub-items follow in the order the columns
            ' were added, so reordering one without the other puts values under the wrong headers.
            Dim i As ListViewItem = lst.Items.Add(dlista("RcodDocumento"))

            ' Appending "" turns a DBNull into an empty string, so a line with no customer shows
            ' an empty cell.
            Dim ii As ListViewItem.ListViewSubItem = i.SubItems.Add(dlista("numOrdine") & "")
            ii = i.SubItems.Add(dlista("Nominativo") & "")
            ii = i.SubItems.Add(dlista("dataVendita") & "")
            ii = i.SubItems.Add(dlista("Descrizione") & "")
            ii = i.SubItems.Add(dlista("movimento") & "")
            ii = i.SubItems.Add(dlista("quantita") & "")
            ii = i.SubItems.Add(dlista("Totale") & "")


        End While


        ' chiudo datareader
        dlista.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)
        End If

    End Sub

    Public Sub CercaProva(ByVal CodDocumento As Long, ByVal NumOrdine As Long)

        ' This is the list query narrowed by document code and order number; only the first row
        ' returned is read.
        strsql = "SELECT Articoli.Descrizione, RigheSCarico.Movimento, " _
                 & "RigheSCarico.Quantita,  " _
                 & " RigheSCarico.Totale, " _
                 & " Anagrafiche.Nominativo, TestataSCarico.dataVendita, " _
                 & " RigheSCarico.RcodDocumento, RigheSCarico.NumOrdine FROM (Articoli INNER JOIN " _
                 & " (TestataSCarico INNER JOIN RigheSCarico ON TestataSCarico.CodDocumento =  " _
                 & " RigheSCarico.RcodDocumento) ON Articoli.CodArticolo = RigheSCarico.RcodArticolo) LEFT  " _
                 & " JOIN Anagrafiche ON TestataSCarico.RcodCLiente = anagrafiche.CodAnagrafica WHERE  " _
                 & "(((RigheSCarico.Movimento)='Prova')) and RcodDocumento = " & CodDocumento _
                 & " and numordine = " & NumOrdine
        Dim cmd As OleDbCommand = New OleDbCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        cmd.Connection = myconnection
        Dim dst As OleDbDataReader = cmd.ExecuteReader()
        dst.Read()
        Me.Data = dst("dataVendita")
        Me.Descrizione = dst("descrizione") & ""
        Me.Nominativo = dst("Nominativo") & ""
        ' A null Totale or Quantita is stored as 0, not left at the field's previous value.
        Me.Prezzo = IIf(IsDBNull(dst("totale")), 0, dst("totale"))
        Me.Quantita = IIf(IsDBNull(dst("quantita")), 0, dst("quantita"))


        ' chiudo datareader
        dst.Close()
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cProve.cercaProva", Err.Description)
        End If
    End Sub

    Public Sub ModificaProva(ByVal CodDocumento As Long, ByVal NUmOrdine As Long,
                             ByVal Movimento As String)
        ' Only Movimento goes in as a parameter, with Nothing sent as an empty string; OleDb
        ' matches the ? by position, so the name "@Movimento" plays no part.
        strsql = "UPDATE RigheSCarico set Movimento = ? " _
                 & " WHERE rCodDocumento = " & CodDocumento & "  and " _
                 & "numOrdine  =" & NUmOrdine

        Dim cmd As OleDbCommand = New OleDbCommand(strsql, myconnection)
        cmd.Parameters.AddWithValue("@Movimento", If(Movimento, ""))
        cmd.ExecuteNonQuery()

    End Sub

    Public Sub AggiungiPagatoAtotScontrino(ByVal Pagato As Double, ByVal CodDocumento As Long)
        ' Adds Pagato to the current TOTscontrino of one header instead of replacing it, so each
        ' call adds again.
        strsql = "UPDATE testataScarico  set " _
                 & "TOTscontrino = totscontrino + '" & Pagato & "' " _
                 & " WHERE  CodDocumento = " & CodDocumento

        Dim cmd As OleDbCommand = New OleDbCommand(strsql, myconnection)
        cmd.ExecuteNonQuery()
    End Sub


    ''' <summary>
    ''' With Connetti False the connection stays closed and must be opened before any query method
    ''' runs.
    ''' </summary>
    Public Sub New(Optional ByVal Connetti As Boolean = True)


        myconnection = New OleDbConnection(strConn)
        myconnection.ConnectionString = strConn
        If Connetti = True Then myconnection.Open()

    End Sub
    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub

End Class
