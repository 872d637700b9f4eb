' Reads and changes stock quantities in the Giacenze table, keyed by article, warehouse and
' typology, and lists them in WinForms ListViews. The constructor opens one OleDb connection that
' most methods share, so callers create the object, call its methods, then call ChiudiConnessione.
' The add and unload methods can send a row to a second database instead: the file Magazzino.accdb
' in the folder returned by RestituisciPErcorsoNero. They do so only when that file exists and the
' row's description starts with "*". Stock changes are applied as relative UPDATE statements,
' except in SalvaGiacenze, which overwrites values by CodGiacenza.
Imports System.Data.OleDb

Public Class CLS_Giacenze
    ''' <summary>
    ''' Opened in New and closed only by ChiudiConnessione; every method that does not open its own
    ''' connection runs its commands on this one, so it must still be open when they are called.
    ''' </summary>
    Dim myconnection As OleDbConnection
    ''' <summary>
    ''' Removes every stock row that has the given typology, across all articles and warehouses; the
    ''' SQL goes through the strsql variable declared outside this class.
    ''' </summary>
    Public Sub CancellaRIgaGiacenzaDaTiplogia(ByVal RcodTipologia As Long)
        strsql = "DELETE * From Giacenze where RcodTipologia = " & RcodTipologia
        Dim cmd As New OleDbCommand(strsql, myconnection)
        cmd.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Returns the quantity per report for one ditta, with the material's IDclient exposed under
    ''' the name Rcodmateriale; the inner join drops report lines whose material code has no row in
    ''' Materiale.
    ''' </summary>
    Public Function GetDT(ByVal RcodDitta As Integer) As DataTable

        Dim dT As New DataTable("MaterialeRapportini")
        Dim dA As OleDbDataAdapter

        strsql = "SELECT Materiale.IDclient AS Rcodmateriale, MaterialeRapportini.Quantita, " & _
            "MaterialeRapportini.RcodRapportino " & _
            " FROM Materiale INNER JOIN MaterialeRapportini ON Materiale.CodMateriale " & _
            "= MaterialeRapportini.RcodMateriale  where MaterialeRapportini.RcodDitta=" & RcodDitta
        dA = New OleDbDataAdapter(strsql, myconnection)

        dA.Fill(dT)

        Return dT
    End Function
    ''' <summary>
    ''' Rebuilds the list from scratch, with columns and rows cleared first. The first column has
    ''' width 0, so CodGiacenza is carried in each item's Text without being shown.
    ''' </summary>
    Public Sub CaricaGiacenzaArticoli(ByVal lst As ListView, ByVal FRM As Form, Optional ByVal Ricerca As String = "")

        lst.View = View.Details
        lst.Columns.Clear()
        lst.Items.Clear()
        FRM.Text = My.Resources._CLS_Giacenze.ListaGiacenze

        lst.Columns.Add(My.Resources._CLS_Giacenze.CodArticolo, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Giacenze.Descrizione, 125, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Giacenze.Tipologia, 90, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Giacenze.Giacenza, 95, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Giacenze.ScortaMinima, 105, HorizontalAlignment.Left)

        ' CodGiacenza is one of the GROUP BY columns, so the sum is taken per CodGiacenza value
        ' and not per article, and each Giacenze row can appear as its own line.
        Dim sqlstr As String = _
            "SELECT giacenze.CodGiacenza,Articoli.Descrizione,articoli.scortaMinima," & _
            " Tipologie.DescTipologia," & _
            " Sum(Giacenze.Giacenza) AS SommaDiGiacenza," & _
            "  Giacenze.RcodMagazzino FROM Articoli INNER JOIN (Giacenze LEFT JOIN " & _
            "Tipologie ON Giacenze.RcodTipologia  = Tipologie.CodTipologia) ON " & _
            "Articoli.CodArticolo = Giacenze.RcodArticolo GROUP BY Articoli.Descrizione, " & _
            " Tipologie.DescTipologia, Giacenze.RcodMagazzino,giacenze.CodGiacenza,articoli.scortaminima "

        ' A MagazzinoScaricare value of 0 adds no filter, so rows from every warehouse are listed;
        ' any other value keeps only that warehouse through HAVING.
        If MagazzinoScaricare <> 0 Then
            sqlstr = sqlstr & " HAVING Giacenze.RcodMagazzino=" & MagazzinoScaricare
        End If
        Dim cmd As New OleDbCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = sqlstr
        cmd.Connection = myconnection
        Dim dtrLIstaGiacenzeFornitore As OleDbDataReader

        dtrLIstaGiacenzeFornitore = cmd.ExecuteReader()
        Dim I As ListViewItem
        Dim SubI As ListViewItem.ListViewSubItem

        Do While dtrLIstaGiacenzeFornitore.Read()


            ' Appending "" turns a DBNull field into an empty string, so items get blank text
            ' instead of failing on null.
            I = lst.Items.Add(dtrLIstaGiacenzeFornitore("CodGiacenza") & "")
            SubI = I.SubItems.Add(dtrLIstaGiacenzeFornitore("Descrizione") & "")
            SubI = I.SubItems.Add(dtrLIstaGiacenzeFornitore("DescTipologia") & "")

            ' Null sums and null minimum stock are shown as 0, so ColoraGiacenzeResidue never sees
            ' an empty cell here.
            SubI = I.SubItems.Add(IIf(IsDBNull(dtrLIstaGiacenzeFornitore("SommaDiGiacenza")), 0, dtrLIstaGiacenzeFornitore("SommaDiGiacenza")))
            SubI = I.SubItems.Add(IIf(IsDBNull(dtrLIstaGiacenzeFornitore("ScortaMinima")), 0, dtrLIstaGiacenzeFornitore("ScortaMinima")))

        Loop
        dtrLIstaGiacenzeFornitore.Close()
        ' Colouring runs only after the reader is closed and all rows are in the list, because it
        ' walks the finished items.
        ColoraGiacenzeResidue(lst)
    End Sub

    ''' <summary>
    ''' Returns 0 without touching any database when Magazzino.accdb is missing, because Exit
    ''' Function leaves the Double at its default. Otherwise it opens its own connection and reads
    ''' only the first matching row for the warehouse in MagazzinoScaricare.
    ''' </summary>
    Public Function RestituisciGIacenzaArticoloNero(ByVal rcodArticolo As Long) As Double

        Dim percorso As String
        percorso = RestituisciPErcorsoNero()

        If Not System.IO.File.Exists(percorso & "\" & "Magazzino.accdb") Then
            Exit Function
        End If
        Dim connectionString As String = Get_ConnectionString(percorso, PassDb)
        Dim conn As New OleDbConnection(connectionString)
        conn.Open()
        Dim cmd As New OleDbCommand()
        cmd.CommandType = CommandType.Text
        strsql = "SELECT Giacenza FROM giacenze where rcodarticolo=" & rcodArticolo & " and rcodmagazzino=" & MagazzinoScaricare

        cmd = New OleDbCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        cmd.Connection = conn
        Dim dtr As OleDbDataReader
        Dim giacenza As Double

        dtr = cmd.ExecuteReader()
        ' No row and a null Giacenza both give 0, so callers cannot tell a missing stock row from
        ' a zero quantity.
        If dtr.HasRows Then
            dtr.Read()
            giacenza = IIf(IsDBNull(dtr("giacenza")), 0, dtr("giacenza"))
        Else
            giacenza = 0
        End If
        dtr.Close()
        conn.Close()

        Return giacenza

    End Function

    ''' <summary>
    ''' A typology of 0 adds no typology filter, so the first row of any typology for that article
    ''' and warehouse is returned. ExecuteScalar yields Nothing when no row matches, and
    ''' CInt(Nothing) gives 0. CInt rounds to a whole number, so a stored 2.5 comes back as 2.
    ''' </summary>
    Public Function RestituisciGIacenzaArticolo(ByVal rcodArticolo As Long, ByVal RcodTipologia As Long, ByVal Rcodmagazzino As Long) As Double

        Dim strsql As String = "SELECT Giacenza FROM giacenze where rcodarticolo=" & rcodArticolo & " and rcodmagazzino=" & Rcodmagazzino
        If RcodTipologia <> 0 Then
            strsql = strsql & " AND RcodTipologia=" & RcodTipologia
        End If

        Dim cmd As New OleDbCommand(strsql, myconnection)
        Return CInt(cmd.ExecuteScalar())
    End Function
    ''' <summary>
    ''' Reads subitem 3 as the minimum and subitem 4 as the quantity, with empty text counted as 0.
    ''' Example: 5 and 10 give Giacenza 10 &gt; 0, and 5 &gt; 10 is false, so the row turns red; 12
    ''' and 10 turn it black. A quantity of 0 or less leaves the colour unchanged, and non-numeric
    ''' text throws when converted to Long.
    ''' </summary>
    Public Sub ColoraGiacenzeResidue(ByVal lst As ListView)
        If lst.Items.Count = 0 Then Exit Sub
        Dim scortamin As Long, Giacenza As Long
        Dim lun As Integer
        For lun = 0 To lst.Items.Count - 1
            scortamin = IIf(lst.Items(lun).SubItems(3).Text = "", 0, lst.Items(lun).SubItems(3).Text)
            Giacenza = IIf(lst.Items(lun).SubItems(4).Text = "", 0, lst.Items(lun).SubItems(4).Text)


            If Giacenza > 0 Then
                If scortamin > Giacenza Then
                    lst.Items(lun).ForeColor = Color.Black
                Else
                    lst.Items(lun).ForeColor = Color.Red
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Unloads each non-blank row: quantity from subitem 5, description from subitem 2, article
    ''' code from the item text with "*" removed. For example, "*12" becomes 12. A row goes to the
    ''' second database only when its description starts with "*" and the file was found; otherwise
    ''' it goes to the shared connection.
    ''' </summary>
    Public Sub SCaricaGiacenzeDaFattura(ByVal lst As ListView, ByVal RcodMagazzino As Long)
        Dim Rcodarticolo As Long
        Dim descrizione As String

        Dim percorso As String
        percorso = RestituisciPErcorsoNero()
        Dim ok As Boolean
        Dim connectionString As String
        ' Created with no connection string and opened only when the file exists, so the Finally
        ' block may close a connection that was never opened.
        Dim conn As New OleDbConnection(connectionString)

        Dim Giacenza As Long
        If System.IO.File.Exists(percorso & "\" & "Magazzino.accdb") Then
            ok = True
            connectionString = Get_ConnectionString(percorso, PassDb)
            conn.ConnectionString = connectionString
            conn.Open()
        End If


        Dim lun As Integer

        Try
        For lun = 0 To lst.Items.Count - 1

            If lst.Items(lun).Text <> "" Then
                ' The implicit conversion to Long rounds fractional text such as "3.6" to 4 and
                ' throws on non-numeric text, which stops the loop partway with earlier rows
                ' already updated.
                Giacenza = lst.Items(lun).SubItems(5).Text
                descrizione = lst.Items(lun).SubItems(2).Text

                Rcodarticolo = Replace(lst.Items(lun).Text, "*", "")
                If Mid$(descrizione, 1, 1) = "*" And ok Then
                    strsql = "Update Giacenze set Giacenza = Giacenza - " & Giacenza & " where rcodArticolo = " & _
                         Rcodarticolo & " and rcodMagazzino=" & RcodMagazzino

                    Dim cmd As New OleDbCommand(strsql, conn)
                    cmd.ExecuteNonQuery()


                Else
                    strsql = "Update Giacenze set Giacenza = Giacenza - " & Giacenza & " where rcodArticolo = " & _
                        Rcodarticolo & " and rcodMagazzino=" & RcodMagazzino

                    Dim cmd As New OleDbCommand(strsql, myconnection)
                    cmd.ExecuteNonQuery()

                End If
            End If
        Next
        Finally
            conn.Close()
        End Try

        ' An exception inside the loop leaves the method through Finally, so this check is reached
        ' only after every row has been processed.
        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "clsgiacenze.CaricaGiacenze", Err.Description)
        Else

        End If

    End Sub

    ''' <summary>
    ''' Adds Giacenza to the matching rows; a typology of 0 updates every typology of that article
    ''' in that warehouse. Only the "*" branch opens and closes its own connection, and it does so
    ''' around a single statement.
    ''' </summary>
    Public Sub AggiungiGiacenza(ByVal Rcodarticolo As Long, ByVal Descrizione As String, ByVal RcodMagazzino As Short, _
                         ByVal RcodTipologia As Integer, ByVal Giacenza As Long)
        Dim percorso As String
        percorso = RestituisciPErcorsoNero()
        Dim ok As Boolean
        Dim connectionString As String

        Dim conn As New OleDbConnection(connectionString)
        If System.IO.File.Exists(percorso & "\" & "Magazzino.accdb") Then
            ok = True
            connectionString = Get_ConnectionString(percorso, PassDb)
        End If

        ' The "*" test needs both the prefix and an existing file; without the file, a starred row
        ' updates the shared database instead.
        If Mid$(Descrizione, 1, 1) = "*" And ok Then
            strsql = "Update Giacenze set Giacenza = Giacenza + " & Giacenza & " where rcodArticolo = " & _
                    Rcodarticolo & " and rcodMagazzino=" & RcodMagazzino
            If RcodTipologia <> 0 Then
                strsql = strsql & " AND RcodTipologia=" & RcodTipologia
            End If
            conn.ConnectionString = connectionString
            conn.Open()
            Dim cmd As New OleDbCommand(strsql, conn)
            Dim IntRecordAffected As Integer
            IntRecordAffected = cmd.ExecuteNonQuery()

            conn.Close()
        Else

            strsql = "Update Giacenze set Giacenza = Giacenza + " & Giacenza & " where rcodArticolo = " & _
               Rcodarticolo & " and rcodMagazzino=" & RcodMagazzino

            If RcodTipologia <> 0 Then
                strsql = strsql & " AND RcodTipologia=" & RcodTipologia
            End If

            Dim cmd As New OleDbCommand(strsql, myconnection)
            Dim IntRecordAffected As Integer
            IntRecordAffected = cmd.ExecuteNonQuery()


        End If

    End Sub
    ''' <summary>
    ''' Same routing and typology rule as AggiungiGiacenza, but it subtracts. A negative quantity
    ''' such as -3 produces "Giacenza - -3", which raises stock by 3.
    ''' </summary>
    Public Sub ScaricaGiacenza(ByVal Rcodarticolo As Long, ByVal descrizione As String, ByVal RcodMagazzino As Short, _
                        ByVal RcodTipologia As Integer, ByVal Giacenza As Long)

        Dim percorso As String
        percorso = RestituisciPErcorsoNero()
        Dim ok As Boolean
        Dim connectionString As String

        Dim conn As New OleDbConnection(connectionString)
        If System.IO.File.Exists(percorso & "\" & "Magazzino.accdb") Then
            ok = True
            connectionString = Get_ConnectionString(percorso, PassDb)
        End If

        If Mid$(descrizione, 1, 1) = "*" And ok Then
            strsql = "Update Giacenze set Giacenza = Giacenza - " & Giacenza & " where rcodArticolo = " & _
                    Rcodarticolo & " and rcodMagazzino=" & RcodMagazzino
            If RcodTipologia <> 0 Then
                strsql = strsql & " AND RcodTipologia=" & RcodTipologia
            End If
            conn.ConnectionString = connectionString
            conn.Open()
            Dim cmd As New OleDbCommand(strsql, conn)
            Dim IntRecordAffected As Integer
            IntRecordAffected = cmd.ExecuteNonQuery()

            conn.Close()
        Else

            strsql = "Update Giacenze set Giacenza = Giacenza  -" & Giacenza & " where rcodArticolo = " & _
               Rcodarticolo & " and rcodMagazzino=" & RcodMagazzino


            If RcodTipologia <> 0 Then
                strsql = strsql & " AND RcodTipologia=" & RcodTipologia
            End If

            Dim cmd As New OleDbCommand(strsql, myconnection)
            Dim IntRecordAffected As Integer
            IntRecordAffected = cmd.ExecuteNonQuery()

        End If

    End Sub

    ''' <summary>
    ''' Same flow as SCaricaGiacenzeDaFattura, except that the quantity is read from subitem 4
    ''' instead of subitem 5, so the two methods expect different list layouts.
    ''' </summary>
    Public Sub SCaricaGiacenzeDaVenditaDiretta(ByVal lst As ListView, ByVal RcodMagazzino As Long)
        Dim Rcodarticolo As Long
        Dim descrizione As String

        Dim percorso As String
        percorso = RestituisciPErcorsoNero()
        Dim ok As Boolean
        Dim connectionString As String
        Dim conn As New OleDbConnection(connectionString)
        Dim Giacenza As Long
        If System.IO.File.Exists(percorso & "\" & "Magazzino.accdb") Then
            ok = True
            connectionString = Get_ConnectionString(percorso, PassDb)
            conn.ConnectionString = connectionString
            conn.Open()
        End If


        Dim lun As Integer

        Try
        For lun = 0 To lst.Items.Count - 1

            If lst.Items(lun).Text <> "" Then
                Giacenza = lst.Items(lun).SubItems(4).Text
                descrizione = lst.Items(lun).SubItems(2).Text
                Rcodarticolo = Replace(lst.Items(lun).Text, "*", "")
                If Mid$(descrizione, 1, 1) = "*" And ok Then
                    strsql = "Update Giacenze set Giacenza = Giacenza - " & Giacenza & " where rcodArticolo = " & _
                         Rcodarticolo & " and rcodMagazzino=" & RcodMagazzino
                    Dim cmd As New OleDbCommand(strsql, conn)
                    cmd.ExecuteNonQuery()


                Else
                    strsql = "Update Giacenze set Giacenza = Giacenza - " & Giacenza & " where rcodArticolo = " & _
                        Rcodarticolo & " and rcodMagazzino=" & RcodMagazzino

                    Dim cmd As New OleDbCommand(strsql, myconnection)
                    cmd.ExecuteNonQuery()

                End If

            End If

        Next
        Finally
            conn.Close()
        End Try

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "clsgiacenze.CaricaGiacenze", Err.Description)
        Else

        End If

    End Sub


    ''' <summary>
    ''' Adds subitem 3 of every row to the article in the given warehouse, always on the shared
    ''' connection and without the "*" routing. Val reads the leading number and stops at the first
    ''' non-numeric character, so "12abc" gives 12 and "" gives 0. Blank rows are therefore not
    ''' skipped: they target article 0.
    ''' </summary>
    Public Sub CaricaGiacenze(ByVal lst As ListView, ByVal RcodMagazzino As Long)

        Dim lun As Integer
        Dim Giacenza As Long

        Dim Rcodarticolo As Long

        For lun = 0 To lst.Items.Count - 1


            Giacenza = Val(lst.Items(lun).SubItems(3).Text)
            Rcodarticolo = Val(lst.Items(lun).Text)

            strsql = "Update Giacenze set Giacenza = Giacenza + " & Giacenza & " where rcodArticolo = " & _
            Rcodarticolo & " and RcodMagazzino =" & RcodMagazzino

            Dim cmd As New OleDbCommand(strsql, myconnection)
            cmd.ExecuteNonQuery()

        Next

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "clsgiacenze.CaricaGiacenze", Err.Description)
        Else

        End If

    End Sub

    ''' <summary>
    ''' A code of 0 lists stock rows for all articles. The columns are laid out so that the item
    ''' text holds CodGiacenza and subitem 3 holds the quantity, which is the layout SalvaGiacenze
    ''' reads back.
    ''' </summary>
    Public Sub CaricaListaGiacenze(ByVal lst As ListView, ByVal COdArticolo As Long)

        lst.View = View.Details
        lst.Columns.Clear()
        lst.Items.Clear()

        lst.Columns.Add(My.Resources._CLS_Giacenze.CodGiacenza, 0, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Giacenze.Magazzino, 160, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Giacenze.Tipologia, 80, HorizontalAlignment.Left)
        lst.Columns.Add(My.Resources._CLS_Giacenze.Giacenza, 80, HorizontalAlignment.Left)


        ' "WHERE 1 = 1" lets the optional article filter be appended with "and". The left join
        ' keeps rows with no typology, which then show as blank.
        strsql = "SELECT Giacenze.Giacenza, Magazzino.Descrizione, Giacenze.CodGiacenza, Tipologie.DescTipologia, " & _
           " Giacenze.RcodArticolo FROM (Magazzino INNER JOIN Giacenze ON Magazzino.CodMagazzino = " & _
           " Giacenze.RcodMagazzino) LEFT JOIN Tipologie ON Giacenze.RcodTipologia = Tipologie.CodTipologia   WHERE  1 = 1 "
        If COdArticolo <> 0 Then
            strsql = strsql & " and rcodarticolo =" & COdArticolo
        End If
        strsql = strsql & " ORDER BY Magazzino.Descrizione "

        Dim cmd As New OleDbCommand()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = strsql
        cmd.Connection = myconnection
        Dim dtrListinoFornitore As OleDbDataReader

        dtrListinoFornitore = cmd.ExecuteReader()

        Do While dtrListinoFornitore.Read()
            With dtrListinoFornitore
                Dim I As ListViewItem
                Dim SubI As ListViewItem.ListViewSubItem

                I = lst.Items.Add(dtrListinoFornitore("CodGiacenza"))
                SubI = I.SubItems.Add(.Item("Descrizione"))
                SubI = I.SubItems.Add(.Item("DescTipologia") & "")
                SubI = I.SubItems.Add(.Item("Giacenza"))

            End With

        Loop
        dtrListinoFornitore.Close()

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "cfornitori.CaricaListaGiacenze", Err.Description)
        Else

        End If
    End Sub

    ''' <summary>
    ''' Overwrites Giacenza with the value in subitem 3 instead of adding to it. The item text is
    ''' used as CodGiacenza, so the list must be filled by CaricaListaGiacenze or in the same
    ''' layout. Example: text "7" and subitem 3 "20" set row 7 to 20.
    ''' </summary>
    Public Sub SalvaGiacenze(ByVal lst As ListView)
        Dim Rcodarticolo As Long
        Dim lun As Integer
        Dim Giacenza As Long

        Dim cmd As OleDbCommand
        For lun = 0 To lst.Items.Count - 1

            Giacenza = lst.Items(lun).SubItems(3).Text
            Rcodarticolo = lst.Items(lun).Text

            strsql = "update giacenze set Giacenza=" & Giacenza & " where CodGiacenza=" & Rcodarticolo
            cmd = New OleDbCommand(strsql, myconnection)
            cmd.ExecuteNonQuery()

        Next

        If Err.Number <> 0 Then
            Err.Raise(Err.Number, "clsgiacenze.salvagiacenze", Err.Description)
        Else

        End If

    End Sub

    ''' <summary>
    ''' Opens the shared connection immediately, so constructing the object fails if strConn cannot
    ''' be opened.
    ''' </summary>
    Public Sub New()

        myconnection = New OleDbConnection(strConn)

        myconnection.ConnectionString = strConn
        myconnection.Open()

    End Sub


    ''' <summary>
    ''' Nothing here reopens the connection, so any later call that uses the shared connection will
    ''' fail once this has run.
    ''' </summary>
    Public Sub ChiudiConnessione()
        myconnection.Close()
    End Sub

End Class
