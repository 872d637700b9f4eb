' Reads and writes supplier order headers (TestataOrdine) and their rows (RigheOrdine), and fills
' WinForms ListViews with order lists and order rows. The public fields hold one header:
' CercaStampa loads them from the database, and Modifica and InserisciFattura write them back.
' InserisciFattura inserts the header first and then the rows, because the rows find their parent
' CodOrdine by looking up the header's Progressivo. Other helpers compute next numbers from the
' Stampa table or read ImpostazioniStampa. All commands run on the connection given to the
' constructor, which no method here opens or closes, so it must already be open.
Imports System.Data.OleDb

Public Class CLS_OrdineFornitore
#Region "Proprieta"
    ''' <summary>
    ''' Replaced in the constructor by the caller's connection, so every command in the class runs
    ''' on that shared connection.
    ''' </summary>
    Private Conn As New OleDbConnection
    ''' <summary>
    ''' Order number of the header; InserisciFattura also uses it to find the new header's CodOrdine
    ''' before inserting rows.
    ''' </summary>
    Public Progressivo As Double
    ''' <summary>
    ''' Dates are kept as text; an empty value becomes DBNull in Modifica and is left out of the
    ''' column list in InserisciFattura.
    ''' </summary>
    Public Data As String
    Public Validita As String
    ''' <summary>
    ''' A value of 0 means no supplier, and InserisciFattura then leaves the column out.
    ''' </summary>
    Public RCodFornitore As Long
    Public NoteOrdine As String
    Public luogoDestinazione As String
    Public TrasportoAmezzo As String
    Public RcodPagamento As Long

    ''' <summary>
    ''' Filled only by CercaStampa from the ModalitaPagamento join; no method writes it back.
    ''' </summary>
    Public Pagamento As String

    ''' <summary>
    ''' Attached to the update command in Modifica only when UseTransaction is True.
    ''' </summary>
    Dim mvTrans As OleDbTransaction

    Dim RDR As OleDbDataReader
    Dim CMD As OleDbCommand

    ''' <summary>
    ''' Shared by every method and overwritten on each call, including by
    ''' RestituisciProgressivoCodStampa when InserisciRigheDocumento calls it.
    ''' </summary>
    Dim strSql As String

#End Region


#Region "Metodi per la gestione delle fatture"

    ''' <summary>
    ''' Rewrites every header column except NoteOrdine and Pagamento. OleDb binds parameters by
    ''' position, not by name, so the Add calls must stay in the same order as the placeholders in
    ''' the SET clause.
    ''' </summary>
    Public Sub Modifica(ByVal CodOrdine As Int16, Optional ByVal UseTransaction As Boolean = False)
        strSql = "UPDATE TestataOrdine" _
                & " SET RCodFornitore=@RCodFornitore,Data=@Data, Progressivo=@Progressivo,RcodPagamento=@RcodPagamento,luogoDestinazione=@luogoDestinazione,TrasportoAmezzo=@TrasportoAmezzo, Validita=@Validita " _
                & " WHERE CodOrdine = " & CodOrdine


        CMD = New OleDbCommand(strSql, Conn)
        With CMD
            .Parameters.Add("@RCodFornitore", OleDbType.VarChar).Value = RCodFornitore
            ' Appending "" turns Nothing into "", so both Nothing and "" give DBNull; any other
            ' text is passed on for the provider to convert to a date.
            .Parameters.Add("@Data", OleDbType.Date).Value = IIf(Data & "" = "", DBNull.Value, Data)
            .Parameters.Add("@Progressivo", OleDbType.Integer).Value = Progressivo
            .Parameters.Add("@RcodPagamento", OleDbType.Integer).Value = RcodPagamento
            .Parameters.Add("@luogoDestinazione", OleDbType.VarChar).Value = luogoDestinazione & ""
            .Parameters.Add("@TrasportoAmezzo", OleDbType.VarChar).Value = TrasportoAmezzo & ""
            .Parameters.Add("@Validita", OleDbType.Date).Value = IIf(Validita & "" = "", DBNull.Value, Validita)


            If UseTransaction Then
                .Transaction = mvTrans
            End If
            .ExecuteNonQuery()

        End With
        CMD = Nothing
    End Sub

    ''' <summary>
    ''' An aggregate always returns one row, so when no Stampa row has this type MAX is null and the
    ''' result is 1; if the largest Progressivo is 7, the result is 8.
    ''' </summary>
    Public Function RestituisciProgresivo(ByVal tipoStampa As String) As Long
        ' Errors are skipped as they occur and then raised again at the end with this method's
        ' source label.
        On Error Resume Next
        Dim cmderr As New OleDbCommand
        ' Doubling apostrophes keeps them inside the SQL literal, so O'Neil becomes 'O''Neil'.
        strSql = "SELECT Max(Stampa.Progressivo) +1  AS MaxOfProgressivo FROM Stampa where tipostampa = '" & Replace(tipoStampa, "'", "''") & "' "
        With cmderr
            .CommandType = CommandType.Text
            .CommandText = strSql
            .Connection = Conn
            Dim R As OleDbDataReader = .ExecuteReader
            R.Read()
            If R.HasRows Then
                RestituisciProgresivo = IIf(IsDBNull(R("MaxOfProgressivo")), 1, R("MaxOfProgressivo"))

            Else
                RestituisciProgresivo = 1
            End If

            R.Close()
        End With
        cmderr = Nothing
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_stampe.restituiscinumprogressivostampa", Err.Description)
        Else

        End If
    End Function

    ''' <summary>
    ''' Returns OraBlocco from the first row of ImpostazioniStampa, or "" when the table is empty or
    ''' the value is null.
    ''' </summary>
    Public Function VerificaBloccoStampa() As String
        strSql = "SELECT * from ImpostazioniStampa"
        Dim CMD As New OleDbCommand
        With CMD
            .CommandType = CommandType.Text
            .CommandText = strSql
            .Connection = Conn
            Dim R As OleDbDataReader = .ExecuteReader
            R.Read()
            If R.HasRows Then
                VerificaBloccoStampa = IIf(IsDBNull(R("OraBlocco")), "", R("OraBlocco"))

            Else
                VerificaBloccoStampa = ""
            End If

            R.Close()

        End With

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cls_stampe.verificaBloccolStampa", Err.Description)
        Else

        End If
    End Function
    ''' <summary>
    ''' Builds the column list and the value list together, adding each field only when it is set,
    ''' then inserts the header and its rows. For example, with RCodFornitore 0, Data "" and
    ''' RcodPagamento 3, the lists start ",RcodPagamento,Progressivo", and TrimStart later drops the
    ''' leading comma.
    ''' </summary>
    Public Sub InserisciFattura(ByVal lst As ListView)

        Dim strCampi As String
        Dim strValori As String


        If RCodFornitore <> 0 Then
            strCampi += "RCodFornitore"
            strValori += "'" & RCodFornitore & "'"
        End If

        If Data <> "" Then
            strCampi += ",data"
            strValori += ",cdate('" & Replace(Data, "'", "''") & "')"
        End If


        If RcodPagamento <> 0 Then
            strCampi += ",RcodPagamento"
            strValori += "," & RcodPagamento & ""
        End If

        If TrasportoAmezzo <> "" Then
            ' The escaped value is written back into the public field itself, so after this call
            ' the field holds the doubled-apostrophe form.
            TrasportoAmezzo = Replace(TrasportoAmezzo, "'", "''")
            strCampi += ",TrasportoAmezzo"
            strValori += ",'" & TrasportoAmezzo & "'"
        End If


        If luogoDestinazione <> "" Then
            luogoDestinazione = Replace(luogoDestinazione, "'", "''")
            strCampi += ",luogoDestinazione"
            strValori += ",'" & luogoDestinazione & "'"
        End If

        ' Progressivo is always inserted, because the row insert finds the header through it.
        strCampi += ",Progressivo"
        strValori += ",'" & Progressivo & "'"


        strSql = "insert into TestataOrdine (" & strCampi.TrimStart(","c) & ")values(" & strValori.TrimStart(","c) & ")"
        Dim cmd As New OleDbCommand(strSql, Conn)
        Try
            cmd.ExecuteNonQuery()
            ' Must run after the header insert, since the rows look up the CodOrdine that the
            ' header insert has just created.
            InserisciRigheDocumento(lst, Progressivo)
        Catch ex As Exception
            ' Failures are shown to the user and then rethrown, so callers can tell that the
            ' insert failed.
            MsgBox(Err.Description & " " & ex.Message, MsgBoxStyle.Critical, "Stampa.inserisciFattura")
            Throw

        End Try

    End Sub


    ''' <summary>
    ''' Each ListView item becomes one RigheOrdine row under the CodOrdine found for
    ''' ProgressivoStampa. If several headers share that number, the largest CodOrdine is used. The
    ''' item text is read as the article code, SubItems(2) as the description and SubItems(4) as the
    ''' quantity.
    ''' </summary>
    Private Sub InserisciRigheDocumento(ByVal lst As ListView, ByVal ProgressivoStampa As Long)
        Dim CodDocumento As Long = RestituisciProgressivoCodStampa(ProgressivoStampa)

        Dim paramcCodOrdine As String
        Dim paramdescrizione As String
        Dim paramREsto As String
        Dim paramQuantita As String


        Dim paramNominativo As String
        Dim paramValori As String

        Dim c As Integer = 0
        For c = 0 To lst.Items.Count - 1
            paramcCodOrdine = lst.Items(c).Text
            paramdescrizione = Replace(lst.Items(c).SubItems(2).Text, "'", "''")


            ' Descriptions starting with "*" are skipped; Mid on an empty string returns "", so
            ' rows with no description are still inserted.
            If Mid(paramdescrizione, 1, 1) = "*" Then

            Else
                paramREsto = lst.Items(c).SubItems(3).Text
                paramQuantita = lst.Items(c).SubItems(4).Text

                paramNominativo = "RcodOrdine"
                paramValori = "" & CodDocumento & ""

                ' With an article code the row stores RCOdArticolo; without one it stores only the
                ' description, even when that description is empty.
                If paramcCodOrdine <> "" Then
                    paramNominativo += ",RCOdArticolo"
                    paramValori += ",'" & Replace(paramcCodOrdine, "'", "''") & "'"
                Else
                    paramNominativo += ",Descrizione"
                    paramValori += ",'" & paramdescrizione & "'"

                End If

                If paramcCodOrdine <> "" And paramdescrizione <> "" Then
                    paramNominativo += ",Descrizione"
                    paramValori += ",'" & paramdescrizione & "'"

                End If

                ' The quantity is written as a quoted text literal and left out when empty.
                If paramQuantita <> "" Then
                    paramNominativo += ",Quantita"
                    paramValori += ",'" & Replace(paramQuantita, "'", "''") & "'"

                End If

                strSql = "insert into RigheOrdine (" & paramNominativo & ")values(" & paramValori & ")"
                Dim cmd As New OleDbCommand(strSql, Conn)
                cmd.ExecuteNonQuery()
            End If
        Next

    End Sub


    Public Sub ImmettiCampoRicerca(ByVal CodRicerca As Long)
        ' Only the Stampa row with the smallest coddocumento is updated.
        strSql = "Update Stampa set codricerca =" & CodRicerca & " where  stampa.coddocumento =(select  min(coddocumento) from stampa)"
        Dim cmd As New OleDbCommand(strSql, Conn)
        cmd.ExecuteNonQuery()
    End Sub

#End Region

#Region "Metodi per la ricerca delle fatture"
    ''' <summary>
    ''' Rebuilds the columns and fills the list with order headers. A supplier code of 0 means all
    ''' suppliers. A date filter is applied when either bound is given, and a missing bound is
    ''' replaced by a far-off date.
    ''' </summary>
    Public Sub CaricaListaStampe(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal RcodFornitore As Long = 0, Optional ByVal dataInizio As String = "", Optional ByVal dataFine As String = "")
        lst.View = View.Details
        lst.Columns.Clear()
        FRM.Text = My.Resources._CLS_OrdineFornitore.ListaStampe
        lst.Items.Clear()
        ' Width 0 hides CodOrdine while keeping it as the item text, so callers can read the
        ' selected order's key.
        lst.Columns.Add(My.Resources._CLS_OrdineFornitore.Codice, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_OrdineFornitore.Data, 150, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_OrdineFornitore.Fornitore, 150, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_OrdineFornitore.Progressivo, 100, HorizontalAlignment.Left)

        Dim Cmd As New OleDbCommand
        With Cmd
            .CommandType = CommandType.Text


            ' "1 = 1" lets each optional filter be appended with " and". The LEFT JOIN keeps
            ' orders that have no matching supplier; their nominativo is null and is shown as "".
            strSql = "SELECT TestataOrdine.CodOrdine, Anagrafiche.nominativo, TestataOrdine.Data,  TestataOrdine.Progressivo FROM TestataOrdine LEFT JOIN Anagrafiche ON  TestataOrdine.RcodFornitore = Anagrafiche.CodAnagrafica where 1 = 1"


            If RcodFornitore <> 0 Then
                strSql += " and RcodFornitore =" & RcodFornitore
            End If
            If dataInizio <> "" Or dataFine <> "" Then
                If dataInizio = "" Then
                    dataInizio = "01/01/1000"
                End If
                If dataFine = "" Then
                    dataFine = "31/12/3000"
                End If
                strSql += " and data between cdate('" & Replace(dataInizio, "'", "''") & "') and cdate('" & Replace(dataFine, "'", "''") & "')"
            End If

            strSql += " ORDER BY TestataOrdine.Data"


            .CommandText = strSql
            .Connection = Conn

            Dim R As OleDbDataReader = .ExecuteReader
            ' With no rows the list keeps only its column headers.
            If R.HasRows = False Then
                R.Close()
            Else

                While R.Read
                    With R
                        Dim indLv As ListViewItem
                        Dim indLvSubItm As ListViewItem.ListViewSubItem
                        ' Subitems are added as Data, nominativo, Progressivo, which does not
                        ' match the column header order of Data, Fornitore, Progressivo.
                        indLv = lst.Items.Add(R("CodOrdine"))
                        indLvSubItm = indLv.SubItems.Add(R("Data") & "")
                        indLvSubItm = indLv.SubItems.Add(R("nominativo") & "")
                        indLvSubItm = indLv.SubItems.Add(R("Progressivo") & "")


                    End With
                End While
                R.Close()

                If Err.Number <> 0 Then
                    Err.Raise(Err.Number, "clsstampe.listastampe", Err.Description)
                Else

                End If
            End If


        End With
    End Sub

    ''' <summary>
    ''' Loads one header into the public fields. The RIGHT JOIN keeps the order even without a
    ''' matching supplier, and the LEFT JOIN keeps it without a payment method. If no order matches,
    ''' the fields keep their previous values.
    ''' </summary>
    Public Sub CercaStampa(ByVal codice As Long)
        Dim CMD As New OleDbCommand
        With CMD

            .CommandType = CommandType.Text

            strSql = "SELECT TestataOrdine.*, " _
                    & " ModalitaPagamento.ModalitaPagamento, Anagrafiche.Nominativo, Anagrafiche.Descrizione, " _
                    & " Anagrafiche.Descrizione2, Anagrafiche.Indirizzo, Anagrafiche.CAP, Anagrafiche.Provincia, " _
                    & " Anagrafiche.Citta FROM Anagrafiche RIGHT JOIN (TestataOrdine LEFT JOIN ModalitaPagamento " _
                    & " ON TestataOrdine.RcodPagamento = ModalitaPagamento.CodPagamento) ON Anagrafiche.CodAnagrafica = " _
                    & " TestataOrdine.RcodFornitore " _
                    & "  where CodOrdine = " & codice
            .CommandText = strSql
            .Connection = Conn

            Dim R As OleDbDataReader = .ExecuteReader
            R.Read()
            If R.HasRows = False Then
                R.Close()
            Else

                With R
                    ' Null numeric columns become 0 and null text columns become "", so later
                    ' Modifica or InserisciFattura calls see empty values rather than DBNull.
                    RCodFornitore = IIf(IsDBNull(R("RCodFornitore")), 0, R("RCodFornitore"))
                    Progressivo = IIf(IsDBNull(R("Progressivo")), 0, R("Progressivo"))
                    Data = IIf(IsDBNull(R("Data")), "", R("Data"))
                    Validita = (R("Validita") & "")
                    RcodPagamento = IIf(IsDBNull(R("RcodPagamento")), 0, R("RcodPagamento"))
                    Pagamento = (R("ModalitaPagamento") & "")

                    luogoDestinazione = (R("LuogoDestinazione") & "")
                    TrasportoAmezzo = (R("TrasportoAmezzo") & "")

                End With

                R.Close()
                R = Nothing
                If Err.Number <> 0 Then
                    Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)
                End If



            End If

        End With
    End Sub


    ''' <summary>
    ''' Clears the items but not the columns, so the caller must set them up. Each item holds
    ''' CodRigaOrdine as text, then rCodArticolo, CodiceArticolo, Descrizione, UnitaMisura and
    ''' quantita (null becomes 0) as SubItems 1 to 5.
    ''' </summary>
    Public Sub CaricaLisaRigheStampa(ByVal RcodOrdine As Long, ByVal lst As ListView)

        Dim CMD As New OleDbCommand
        With CMD
            .CommandType = CommandType.Text
            lst.Items.Clear()

            strSql = " SELECT RigheOrdine.*, " _
                    & " Articoli.UnitaMisura ,Articoli.CodiceArticolo " _
                    & " FROM RigheOrdine LEFT JOIN Articoli ON RigheOrdine.RcodArticolo = Articoli.CodArticolo " _
                    & " where RcodOrdine = " & RcodOrdine

            .CommandText = strSql
            .Connection = Conn

            Dim R As OleDbDataReader = .ExecuteReader
            ' The Finally block closes the reader even if filling the list throws, which frees the
            ' shared connection for the next command.
            Try
            While R.Read
                With R
                    Dim indLv As ListViewItem
                    Dim indLvSubItm As ListViewItem.ListViewSubItem
                    indLv = lst.Items.Add(R("CodRigaOrdine"))
                    indLvSubItm = indLv.SubItems.Add(R("rCodArticolo") & "")
                    indLvSubItm = indLv.SubItems.Add(R("CodiceArticolo") & "")
                    indLvSubItm = indLv.SubItems.Add(R("Descrizione") & "")
                    indLvSubItm = indLv.SubItems.Add(R("UnitaMisura") & "")
                    indLvSubItm = indLv.SubItems.Add(IIf(IsDBNull(R("quantita")), 0, R("quantita")))


                End With
            End While
            Finally
                R.Close()
            End Try


        End With

    End Sub
#End Region


    ''' <summary>
    ''' Returns the largest CodOrdine, either among headers with the given Progressivo or over all
    ''' headers when it is 0. For example, if headers 4 and 9 both have Progressivo 12, the result
    ''' is 9.
    ''' </summary>
    Public Function RestituisciProgressivoCodStampa(Optional ByVal Progressivo As Long = 0) As Long

        Dim cmd As New OleDbCommand
        With cmd


            .CommandType = CommandType.Text


            strSql = "SELECT max(CodOrdine)  as Progressivo from TestataORdine "

            If Progressivo <> 0 Then
                strSql += " where Progressivo = " & Progressivo
            End If


            .CommandText = strSql
            .Connection = Conn

            Dim RDR As OleDbDataReader = .ExecuteReader
            RDR.Read()
            If RDR.HasRows = False Then
                RDR.Close()
                RestituisciProgressivoCodStampa = 0
            Else

                With RDR
                    RestituisciProgressivoCodStampa = RDR("Progressivo")

                End With
                RDR.Close()
                RDR = Nothing
                If Err.Number <> 0 Then
                    Err.Raise(Err.Number, "cMagazino.listaarticoli", Err.Description)
                Else

                End If
            End If


        End With
    End Function

    ''' <summary>
    ''' Reads Progressivo + 1 from the first Stampa row of the given type, or 0 when there is none.
    ''' For example, a stored 41 gives 42. Unlike RestituisciProgresivo it does not take MAX. With
    ''' no declared return type the result is an Object.
    ''' </summary>
    Public Function RestituisciProgressivoStampa(ByVal TipoStampa As String)

        Dim cmd As New OleDbCommand
        With cmd


            .CommandType = CommandType.Text


            strSql = "SELECT Progressivo + 1  as Progressivo from Stampa where TipoStampa = '" & Replace(TipoStampa, "'", "''") & "'"
            .CommandText = strSql
            .Connection = Conn

            Dim RDR As OleDbDataReader = .ExecuteReader
            RDR.Read()
            If RDR.HasRows = False Then
                RDR.Close()
                RestituisciProgressivoStampa = 0
            Else

                With RDR
                    RestituisciProgressivoStampa = RDR("Progressivo")

                End With
                RDR.Close()
                RDR = Nothing
                If Err.Number <> 0 Then
                    Err.Raise(Err.Number, "cMagazino.RestituisciProgressivoStampa", Err.Description)
                Else

                End If
            End If


        End With
    End Function
    ''' <summary>
    ''' Deletes the header and then its rows as two separate commands with no transaction.
    ''' </summary>
    Public Sub EliminaFattura(ByVal CodDocumento As Long)
        'testataStampa
        strSql = "DELETE * FROM TestataORdine where CodOrdine = " & CodDocumento
        Dim cmd As New OleDbCommand(strSql, Conn)
        cmd.ExecuteNonQuery()

        strSql = "DElete * from RigheOrdine where RCodOrdine = " & CodDocumento
        cmd = New OleDbCommand(strSql, Conn)
        cmd.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Stores the caller's connection and shares it rather than owning it; no method in this class
    ''' closes it.
    ''' </summary>
    Sub New(ByRef _Conn As OleDbConnection)
        Conn = _Conn

    End Sub

End Class
