' Keeps discount and promotion rows in the Sconti_E_Promozioni table through a single OLE DB
' connection that the constructor creates. The lookup methods copy the code and description of the
' first matching category, subcategory or statistical grouping into public fields, and
' RiempiListaSceltaArticoli fills a ListView with articles filtered by those codes.
' InserisciPromozione writes one row per listed item. Modifica_Articolo, Elimina_Articolo and
' Lista_articolidaDate find rows by article code together with the exact dal/al pair, and
' CaricaLista_DatePromozioni lists the distinct pairs. Dal and al must be set before
' InserisciPromozione or Modifica_Articolo runs, and Controllo_ArticoliDuplicati tests a period
' for overlap before rows are written.
Imports System.Data.OleDb
Public Class CLS_Sconti
    ''' <summary>
    ''' Every command in the class runs on this connection. It is opened only by New when Connetti
    ''' is True, and no shown method opens it, so with Connetti False any query fails on a closed
    ''' connection.
    ''' </summary>
    Dim myconnection As OleDbConnection
    ''' <summary>
    ''' Cerca_Categoria, Cerca_SottoCategoria and Cerca_RaggStatmerceologico each write one of these
    ''' codes; a search with no match leaves the previous value in place.
    ''' </summary>
    Public Cod_Categoria, Cod_SottoCategoria, Cod_StatisticoArt As String
    Public PrezzoFisso As Double
    ''' <summary>
    ''' Used in two ways: InserisciPromozione writes Dal and al as the new period, and
    ''' Modifica_Articolo uses them to find the period the row has now. Both pass them through CStr,
    ''' so the text follows the current culture before Access cdate parses it again.
    ''' </summary>
    Public Dal As Date ' data iniziale della promozione
    Public al As Date  '  data finale della promozione
    Public Sconto1, Sconto2 As Integer
    Public DescrizioneCategoria As String
    Public mvarDescrizioneSottoCat As String
    Public DescrizioneRaggStat As String
    ''' <summary>
    ''' Controllo_ArticoliDuplicati overwrites this with each item code it checks, so on return it
    ''' holds the clashing code or the last code checked.
    ''' </summary>
    Public Cod_Articolo As String
    ''' <summary>
    ''' OLE DB binds "?" markers by position, not by name, so parameters must be added in SQL order:
    ''' new inizio, new fine, then only the non-empty values, then code, old Dal, old al. For
    ''' example, Sconto_1 "10" with the others empty gives "sconto1 = ? ,sconto2 =Null,PrezzoFisso
    ''' =Null" and six parameters.
    ''' </summary>
    Public Sub Modifica_Articolo(Cod_art As String, inizio As String, fine As String, lst As ListView, _
                                 Optional Sconto_1 As String = "", Optional Sconto_2 As String = "", Optional Prezzo_Fisso As String = "")
        Dim clausola As String = ""
        Dim mycommand As New OleDbCommand
        mycommand.Parameters.AddWithValue("?", inizio)
        mycommand.Parameters.AddWithValue("?", fine)
        If Sconto_1 <> "" Then
            clausola = clausola & "sconto1 = ? ,"
            mycommand.Parameters.AddWithValue("?", Sconto_1)
        Else
            ' An empty option sets the column to NULL without adding a parameter, which keeps the
            ' positional count matched to the markers.
            clausola = clausola & "sconto1 =Null,"
        End If

        If Sconto_2 <> "" Then
            clausola = clausola & "sconto2 = ? ,"
            mycommand.Parameters.AddWithValue("?", Sconto_2)
        Else
            clausola = clausola & "sconto2 =Null,"
        End If

        If Prezzo_Fisso <> "" Then
            ' The implicit conversion to Double uses the current culture; text that is not a
            ' number throws here before any SQL runs.
            Dim prezzo As Double = Prezzo_Fisso
            clausola = clausola & "Prezzofisso = ?"
            mycommand.Parameters.AddWithValue("?", prezzo)
        Else
            ' The last SET item has no trailing comma because the WHERE clause follows directly.
            clausola = clausola & "PrezzoFisso =Null"
        End If
        mycommand.Parameters.AddWithValue("?", Cod_art)
        ' These match the row as it is stored, so the caller must still hold the old period in
        ' Dal/al while inizio/fine carry the new one.
        mycommand.Parameters.AddWithValue("?", CStr(Me.Dal))
        mycommand.Parameters.AddWithValue("?", CStr(Me.al))

        Dim sql As String = "UPDATE sconti_E_Promozioni SET dal = cdate(?), al = cdate(?) , " & clausola & _
       "  WHERE RcodArticolo = ? AND DAL = cdate(?)  " & _
       " and AL = cdate(?) "

        mycommand.CommandText = sql
        mycommand.Connection = myconnection
        mycommand.ExecuteNonQuery()


    End Sub


    ''' <summary>
    ''' nomeCampo is pasted into the SQL as a column name, while valore is bound and wrapped in % on
    ''' both sides, so it matches any value that contains it. Only the first row in nomeCampo order
    ''' is read.
    ''' </summary>
    Sub Cerca_Categoria(ByVal nomeCampo As String, ByVal valore As String)
        Dim sql As String = "SELECT * FROM tab_categoria_merceologica " & _
                               "Where " & "" & nomeCampo & " Like ? ORDER BY " & nomeCampo & ""

        Dim mycommand As New OleDbCommand
        mycommand.CommandType = CommandType.Text

        mycommand.CommandText = sql
        mycommand.Connection = myconnection
        mycommand.Parameters.AddWithValue("?", "%" & valore & "%")

        Dim myreader As OleDbDataReader

        myreader = mycommand.ExecuteReader

        If myreader.HasRows = False Then
            myreader.Close()
            Exit Sub
        Else
            myreader.Read()
            Cod_Categoria = myreader("codice_categoria")
            DescrizioneCategoria = myreader("Descrizione_Categoria")
            myreader.Close()

        End If
        If Err.Number <> 0 Then
            ' Re-raises the pending error with the text "cercaCliente" appended to its
            ' description.
            Err.Raise(Err.Number, Err.Source, Err.Description & "cercaCliente")
        End If

    End Sub
    ''' <summary>
    ''' Works like Cerca_Categoria against the subcategory table, filling Cod_SottoCategoria and
    ''' mvarDescrizioneSottoCat from the first matching row.
    ''' </summary>
    Sub Cerca_SottoCategoria(ByVal nomeCampo As String, ByVal valore As String)
        Dim sql As String = "SELECT * FROM Tab_sottoCategoria_merc " & _
                              "Where " & "" & nomeCampo & " Like ? ORDER BY " & nomeCampo & ""

        Dim mycommand As New OleDbCommand
        mycommand.CommandType = CommandType.Text

        mycommand.CommandText = sql
        mycommand.Connection = myconnection
        mycommand.Parameters.AddWithValue("?", "%" & valore & "%")

        Dim myreader As OleDbDataReader

        myreader = mycommand.ExecuteReader

        If myreader.HasRows = False Then
            myreader.Close()
            Exit Sub
        Else
            myreader.Read()
            Cod_SottoCategoria = myreader("codice_sottocategoria")
            mvarDescrizioneSottoCat = myreader("Descrizione_sottoCategoria")
            myreader.Close()
        End If
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, Err.Source, Err.Description & "cercaCliente")
        End If

    End Sub
    ''' <summary>
    ''' Works like Cerca_Categoria against the statistical grouping table, filling Cod_StatisticoArt
    ''' and DescrizioneRaggStat.
    ''' </summary>
    Sub Cerca_RaggStatmerceologico(ByVal nomeCampo As String, ByVal valore As String)
        Dim sql As String = "SELECT * FROM Tab_Raggruppamento_Statistico_Articoli " & _
                              "Where " & "" & nomeCampo & " Like ? ORDER BY " & nomeCampo & ""

        Dim mycommand As New OleDbCommand
        mycommand.CommandType = CommandType.Text

        mycommand.CommandText = sql
        mycommand.Connection = myconnection
        mycommand.Parameters.AddWithValue("?", "%" & valore & "%")

        Dim myreader As OleDbDataReader

        myreader = mycommand.ExecuteReader

        If myreader.HasRows = False Then
            myreader.Close()
            Exit Sub
        Else
            myreader.Read()
            Cod_StatisticoArt = myreader("codice_statistico_articoli")
            DescrizioneRaggStat = myreader("Descrizione_Articoli")
            myreader.Close()
        End If
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, Err.Source, Err.Description & "cercaCliente")
        End If

    End Sub

    ''' <summary>
    ''' The right joins keep every article even if it has no category, subcategory or warehouse
    ''' position; those columns then come back NULL. "WHERE 1 = 1" lets each optional filter be
    ''' appended with a leading AND, and empty arguments add no filter.
    ''' </summary>
    Public Sub RiempiListaSceltaArticoli(lst As ListView, _
    Optional codCategoria As String = "", Optional CodSottoCategoria As String = "", _
    Optional codRagStat As String = "")

        lst.Items.Clear()

        Dim sql As String = " SELECT Articoli.CodArticolo, Articoli.Descrizione, Categoria_Merceologica.Descrizione_Categoria, " & _
        " PosizioneMagazzino.Descrizione as PosMag, SottoCategoria_Merc.Descrizione_Sottocategoria, " & _
        " SottoCategoria_Merc.Codice_Sottocategoria, PosizioneMagazzino.CodPosizioneMagazzino, " & _
        " Categoria_Merceologica.Codice_Categoria " & _
        "FROM SottoCategoria_Merc RIGHT JOIN (PosizioneMagazzino " & _
        " RIGHT JOIN (Categoria_Merceologica RIGHT JOIN Articoli ON Categoria_Merceologica.Codice_Categoria = " & _
        " Articoli.RcodCatMerceologica) ON PosizioneMagazzino.CodPosizioneMagazzino = Articoli.RcodPosizMagazzino)  " & _
        "ON SottoCategoria_Merc.Codice_Sottocategoria = Articoli.RcodSottoCatMerceologica " & _
        " WHERE 1 = 1 "

        Dim mycommand As New OleDbCommand

        If (codCategoria) <> "" Then
            sql = sql & "and ((Categoria_Merceologica.Codice_Categoria)=?)"
            mycommand.Parameters.AddWithValue("?", codCategoria)
        End If

        If CodSottoCategoria <> "" Then
            sql = sql & " AND ((SottoCategoria_Merc.Codice_Sottocategoria)=?)   "
            mycommand.Parameters.AddWithValue("?", CodSottoCategoria)
        End If

        If codRagStat <> "" Then
            ' codRagStat is compared with the warehouse position code, and parameters are added in
            ' the same order as their markers.
            sql = sql & " AND ((PosizioneMagazzino.CodPosizioneMagazzino)=?) "
            mycommand.Parameters.AddWithValue("?", codRagStat)
        End If

        mycommand.CommandType = CommandType.Text

        mycommand.CommandText = sql
        mycommand.Connection = myconnection

        Dim myreader As OleDbDataReader

        myreader = mycommand.ExecuteReader
        Do While myreader.Read
            Dim lstitm As ListViewItem
            Dim lstsitm As ListViewItem.ListViewSubItem
            ' Each item's own Text is empty and the article code sits in SubItems(1).
            ' InserisciPromozione and Controllo_ArticoliDuplicati read the code from Items(i).Text
            ' instead.
            lstitm = lst.Items.Add("")
            ' Concatenating with "" turns a DBNull from the outer joins into an empty string.
            lstsitm = lstitm.SubItems.Add(myreader("CodArticolo") & "")
            lstsitm = lstitm.SubItems.Add(myreader("Descrizione") & "")
            lstsitm = lstitm.SubItems.Add(myreader("Codice_Categoria") & "")
            lstsitm = lstitm.SubItems.Add(myreader("Descrizione_Categoria") & "")
            lstsitm = lstitm.SubItems.Add(myreader("Descrizione_Sottocategoria") & "")
            lstsitm = lstitm.SubItems.Add(myreader("PosMag") & "")
        Loop
        myreader.Close()
    End Sub
    ''' <summary>
    ''' Inserts one row for every item in lst, whether selected or not, and takes the article code
    ''' from each item's Text. Each row is a separate statement, so a failure partway leaves the
    ''' earlier rows inserted. With only Prezzo_Fisso "5", the values become "
    ''' ?,?,cdate(?),cdate(?),NUll,NUll" with four parameters.
    ''' </summary>
    Public Sub InserisciPromozione(lst As ListView, _
                                 Optional Sconto_1 As String = "", Optional Sconto_2 As String = "", Optional Prezzo_Fisso As String = "")
        Dim i As Integer
        For i = 0 To lst.Items.Count - 1
            Dim valori As String = ""
            Dim sql As String = ""
            ' A new command on each pass starts with an empty parameter list; reusing one would
            ' pile up parameters from earlier rows.
            Dim mycommand As New OleDbCommand
            valori = " ?,"
            mycommand.Parameters.AddWithValue("?", lst.Items(i).Text)
            If Prezzo_Fisso = "" Then
                ' An empty option becomes a NULL literal with no parameter, so the parameter
                ' positions still match the markers.
                valori = valori & "NUll,"
            Else
                valori = valori & "?,"
                mycommand.Parameters.AddWithValue("?", Prezzo_Fisso)
            End If

            valori = valori & "cdate(?),cdate(?),"
            mycommand.Parameters.AddWithValue("?", CStr(Dal))
            mycommand.Parameters.AddWithValue("?", CStr(Me.al))


            If Sconto_1 = "" Then
                valori = valori & "NUll,"
            Else
                valori = valori & "?,"
                mycommand.Parameters.AddWithValue("?", Sconto_1)
            End If

            If Sconto_2 = "" Then
                valori = valori & "NUll"
            Else
                valori = valori & "?"
                mycommand.Parameters.AddWithValue("?", Sconto_2)
            End If


            sql = "INSERT Into Sconti_E_Promozioni(RcodArticolo,PrezzoFisso,dal,al,sconto1,sconto2) " & _
            "VALUES ( " & valori & ")"

            mycommand.CommandText = sql
            mycommand.Connection = myconnection
            mycommand.ExecuteNonQuery()
        Next

    End Sub
    ''' <summary>
    ''' Clears the tree, then adds a "Date delle Promozioni" node and one node per distinct dal/al
    ''' pair. The date nodes are added at the top level beside that node, not under it.
    ''' </summary>
    Sub CaricaLista_DatePromozioni(TRW As TreeView)
        Err.Clear()


        Dim sql As String = "SELECT distinct dal,al  FROM Sconti_E_Promozioni"


        Dim mycommand As New OleDbCommand
        mycommand.CommandType = CommandType.Text

        mycommand.CommandText = sql
        mycommand.Connection = myconnection

        Dim myreader As OleDbDataReader

        myreader = mycommand.ExecuteReader
        TRW.Nodes.Clear()
        TRW.Nodes.Add("Date delle Promozioni")
        Do While myreader.Read
            ' The node text is dal, the word "al", then al, separated by spaces.
            TRW.Nodes.Add(myreader("dal") & " " & "al" & " " & myreader("al"))
        Loop

        myreader.Close()


        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "objSconti.Inserimento", Err.Description)
        Else

        End If
    End Sub
    ''' <summary>
    ''' The LEFT JOIN keeps promotion rows whose article is missing, and then the description stays
    ''' blank. Item Text is the article code, followed by subitems 1 to 6: description, fixed price,
    ''' dal, al, sconto1, sconto2. Controllo_ArticoliDuplicati relies on positions 3 and 4.
    ''' </summary>
    Sub Lista_articolidaDate(lst As ListView, DataInizio As String, DataFine As String)
        Dim sql As String
        lst.Items.Clear()
        lst.View = View.Details

        sql = "SELECT Articoli.CodArticolo, Articoli.Descrizione, sconti_E_Promozioni.* " & _
              " FROM sconti_E_Promozioni LEFT JOIN Articoli ON sconti_E_Promozioni.RcodArticolo =  " & _
              " Articoli.CodArticolo WHERE dal = cdate(?) AND al = cdate(?)"
        Dim mycommand As New OleDbCommand
        mycommand.CommandType = CommandType.Text

        mycommand.CommandText = sql
        mycommand.Connection = myconnection
        mycommand.Parameters.AddWithValue("?", DataInizio)
        mycommand.Parameters.AddWithValue("?", DataFine)

        Dim myreader As OleDbDataReader

        myreader = mycommand.ExecuteReader
        With lst
            Do While myreader.Read
                Dim lstitm As ListViewItem
                Dim lstsitm As ListViewItem.ListViewSubItem
                lstitm = .Items.Add(myreader("RcodArticolo"))
                lstsitm = lstitm.SubItems.Add(IIf(IsDBNull(myreader("Descrizione")), "", myreader("Descrizione")))
                lstsitm = lstitm.SubItems.Add(IIf(IsDBNull(myreader("PrezzoFisso")), "", myreader("PrezzoFisso")))
                lstsitm = lstitm.SubItems.Add(myreader("dal") & "")
                lstsitm = lstitm.SubItems.Add(myreader("al") & "")
                lstsitm = lstitm.SubItems.Add(IIf(IsDBNull(myreader("sconto1")), "", myreader("sconto1")))
                lstsitm = lstitm.SubItems.Add(IIf(IsDBNull(myreader("sconto2")), "", myreader("sconto2")))

            Loop
        End With
        myreader.Close()


        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "objSconti.Inserimento", Err.Description)
        Else

        End If
    End Sub
    ''' <summary>
    ''' Deletes only this article's rows whose dal and al both equal the given period.
    ''' </summary>
    Sub Elimina_Articolo(CodArticolo As String, inizio As String, fine As String)

        Dim sql As String = "DELETE * FROM Sconti_E_Promozioni WHERE " & _
        "RcodArticolo  = ?  AND dal = cdate(?) AND al = cdate(?) "
        Dim mycommand As New OleDbCommand(sql, myconnection)
        mycommand.Parameters.AddWithValue("?", CodArticolo)
        mycommand.Parameters.AddWithValue("?", inizio)
        mycommand.Parameters.AddWithValue("?", fine)
        mycommand.ExecuteNonQuery()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "objSconti.Inserimento", Err.Description)
        Else

        End If

    End Sub
    ''' <summary>
    ''' Deletes the whole promotion: every row with exactly this dal/al pair, for all articles.
    ''' </summary>
    Sub Elimina_Promozione(inizio As String, fine As String)

        Dim sql As String = "DELETE * FROM Sconti_E_Promozioni WHERE " & _
        "   dal = cdate(?) AND al = cdate(?) "
        Dim mycommand As New OleDbCommand(sql, myconnection)
        mycommand.Parameters.AddWithValue("?", inizio)
        mycommand.Parameters.AddWithValue("?", fine)
        mycommand.ExecuteNonQuery()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "objSconti.Inserimento", Err.Description)
        Else

        End If

    End Sub
    ''' <summary>
    ''' Returns True when an existing row for the article overlaps inizio..fine. For an existing row
    ''' 10..20, a new period 5..12 matches by "dal between", 12..15 matches by "inizio between dal
    ''' and al", and 21..25 matches nothing.
    ''' </summary>
    Function Controllo_ArticoliDuplicati(inizio As String, fine As String, lst As ListView, Optional codArt As String = "", _
                                         Optional modifica As Boolean = False) As Boolean
        If modifica = True Then
            ' This needs a selected item, or SelectedItems(0) throws. With a list filled by
            ' Lista_articolidaDate, SubItems(3) is dal and SubItems(4) is al, so fineSelezione
            ' holds the start and inizioSelezione the end.
            Dim fineSelezione As String = lst.SelectedItems(0).SubItems(3).Text
            Dim inizioSelezione As String = lst.SelectedItems(0).SubItems(4).Text

            ' The period is unchanged from the selected row, so it cannot clash with another row
            ' and no query runs.
            If inizio = fineSelezione And fine = inizioSelezione Then
                Return False
            Else
                ' The final NOT excludes the row being edited, so it does not count as its own
                ' duplicate.
                Dim sql As String = "SELECT distinct * FROM Sconti_E_Promozioni WHERE RcodArticolo  = ?  and (dal between  cdate(?) AND  cdate(?)  " & _
                        "or al between  cdate(?) AND  cdate(?) or cdate(?) between dal and al )  and not (dal = cdate(?) and al = cdate(?)) "


                Dim mycommand As New OleDbCommand
                mycommand.CommandType = CommandType.Text

                mycommand.CommandText = sql
                mycommand.Connection = myconnection
                ' codArt is read only in the edit branch; the insert branch checks each list
                ' item's Text instead.
                mycommand.Parameters.AddWithValue("?", codArt)
                mycommand.Parameters.AddWithValue("?", inizio)
                mycommand.Parameters.AddWithValue("?", fine)
                mycommand.Parameters.AddWithValue("?", inizio)
                mycommand.Parameters.AddWithValue("?", fine)
                mycommand.Parameters.AddWithValue("?", inizio)
                mycommand.Parameters.AddWithValue("?", fineSelezione)
                mycommand.Parameters.AddWithValue("?", inizioSelezione)

                Dim myreader As OleDbDataReader

                myreader = mycommand.ExecuteReader
                If myreader.HasRows = True Then
                    Controllo_ArticoliDuplicati = True
                    myreader.Close()
                Else
                    Controllo_ArticoliDuplicati = False
                    myreader.Close()
                End If
            End If
        Else
            ' If the list has an empty Name, nothing is queried and the function returns its
            ' default False.
            If lst.Name <> "" Then
                Dim i As Integer
                For i = 0 To lst.Items.Count - 1
                    Cod_Articolo = lst.Items(i).Text

                    ' A 9-character value gets a leading "0" to make 10 characters, and other
                    ' lengths pass unchanged. inizio and fine are reassigned, so only the first
                    ' pass pads them.
                    If Len(inizio) = 9 Then
                        inizio = "0" & inizio
                    End If
                    If Len(fine) = 9 Then
                        fine = "0" & fine
                    End If

                    ' BETWEEN includes both ends, so an existing row counts when its dal or its al
                    ' falls inside inizio..fine, or when inizio falls inside its dal..al.
                    Dim sql As String = "SELECT distinct * FROM Sconti_E_Promozioni WHERE RcodArticolo  = ? and (dal between  cdate(?) AND  cdate(?)  " & _
                        "or al between  cdate(?) AND  cdate(?) or cdate(?) between dal and al )  "


                    Dim mycommand As New OleDbCommand
                    mycommand.CommandType = CommandType.Text

                    mycommand.CommandText = sql
                    mycommand.Connection = myconnection
                    mycommand.Parameters.AddWithValue("?", Cod_Articolo)
                    mycommand.Parameters.AddWithValue("?", inizio)
                    mycommand.Parameters.AddWithValue("?", fine)
                    mycommand.Parameters.AddWithValue("?", inizio)
                    mycommand.Parameters.AddWithValue("?", fine)
                    mycommand.Parameters.AddWithValue("?", inizio)

                    Dim myreader As OleDbDataReader

                    myreader = mycommand.ExecuteReader
                    ' Stops at the first article with an overlap, leaving Cod_Articolo set to that
                    ' code.
                    If myreader.HasRows = True Then
                        Controllo_ArticoliDuplicati = True
                        myreader.Close()
                        Exit Function
                    Else
                        myreader.Close()
                    End If
                Next

                ' Reached only when no item clashed, including when lst has no items.
                Controllo_ArticoliDuplicati = False
                If Err.Number <> 0 Then
                    Err.Raise(Err.Number, "objSconti.Inserimento", Err.Description)
                Else

                End If
            Else

            End If
        End If

    End Function
    ''' <summary>
    ''' Table and column names are pasted into the SQL text, and only valore is bound. Returns
    ''' column 0 of the first matching row, or "" when there is none.
    ''' </summary>
    Public Function ControlloEsistenzaCodice(nomeCampoRestituito As String, nomeTabella As String, nomeCampo As String, valore As String) As String


        Dim sql As String = "SELECT " & nomeCampoRestituito & "  FROM " & nomeTabella & " " & _
                "WHERE " & nomeCampo & " = ?"


        Dim mycommand As New OleDbCommand
        mycommand.CommandType = CommandType.Text

        mycommand.CommandText = sql
        mycommand.Connection = myconnection
        mycommand.Parameters.AddWithValue("?", valore)

        Dim myreader As OleDbDataReader

        myreader = mycommand.ExecuteReader
        If myreader.HasRows = False Then
            ControlloEsistenzaCodice = ""
            myreader.Close()
        Else
            myreader.Read()
            ' Assigning to the String result converts the value implicitly, so a NULL in this
            ' column raises an exception instead of returning "".
            ControlloEsistenzaCodice = myreader(0)
            myreader.Close()
        End If

    End Function
    ''' <summary>
    ''' Builds the connection from Modulo1.strConn. With the default True it opens right away, and
    ''' the open connection is then shared by every later call on this object.
    ''' </summary>
    Public Sub New(Optional Connetti As Boolean = True)
        myconnection = New OleDbConnection(Modulo1.strConn)
        ' Imposto la Stringa di connessione da utilizzare
        myconnection.ConnectionString = Modulo1.strConn
        If Connetti = True Then
            myconnection.Open()
        End If
    End Sub


End Class
