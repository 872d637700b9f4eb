''' <summary>
''' Moves stock quantities from one warehouse to another. The user picks the source warehouse
''' through a list dialog, which loads that warehouse's stock rows into DataGridView1. The user then
''' picks the destination the same way and types a quantity to move on each row. Saving validates
''' the rows and both warehouses, then for each row with a quantity adds it to the destination's
''' matching stock row, subtracts it from the source's, and reloads the grid. The shared conn field
''' is opened and closed by each caller around CaricaDatagridRighe and the updates, so that method
''' must run only while conn is open.
''' </summary>
Public Class FRM_TrasferimentoGiacenze


    ''' <summary>
    ''' Shared by the source-list handler and Salva; each one sets its connection string from
    ''' strConn, opens it and closes it when done.
    ''' </summary>
    Dim conn As New OleDb.OleDbConnection

    Private Sub FRM_TrasferimentoGiacenze_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Only non-Italian cultures get translated captions. The UI culture is set before Traduci
        ' so that the resource lookups resolve to that culture.
        If nameCult <> "it-IT" Then '  International
            Dim kr As New System.Globalization.CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Traduci()
        End If

    End Sub

 
    ''' <summary>
    ''' Rebuilds DG from the Giacenze rows of the warehouse whose code is in TXT_CodDaMagazzino,
    ''' ordered by article description. The caller must open conn before the call and close it
    ''' after. The reader is closed here on both the empty path and the filled path.
    ''' </summary>
    Sub CaricaDatagridRighe(ByVal DG As DataGridView)

        Dim NumRighe As Integer

        NumRighe = DG.RowCount

        Dim cmd As New OleDb.OleDbCommand
        Dim rs As OleDb.OleDbDataReader
        Dim i As Integer

        cmd.CommandType = CommandType.Text

        ' Clearing first means the quantity column starts empty after every reload, and an empty
        ' result leaves an empty grid.
        DG.Rows.Clear()

        ' The LEFT JOIN keeps stock rows with no matching type, and for those CodTipologia comes
        ' back null, which Salva reads as type 0. Example: a row with RcodTipologia 7 when
        ' Tipologie has no type 7 shows a null type code.
        strsql = "SELECT Articoli.Descrizione, Giacenze.*, Tipologie.DescTipologia, Tipologie.CodTipologia " _
                 & " FROM Articoli INNER JOIN (Giacenze LEFT JOIN Tipologie ON Giacenze.RcodTipologia = " _
                 & "  Tipologie.CodTipologia) ON Articoli.CodArticolo = Giacenze.RcodArticolo WHERE  " _
                 & "giacenze.RcodMagazzino=? order by articoli.descrizione "

        cmd.CommandText = strsql
        ' CLng throws if the text is not a whole number, so callers only invoke this after a
        ' warehouse code has been set.
        cmd.Parameters.AddWithValue("?", CLng(TXT_CodDaMagazzino.Text))

        cmd.Connection = conn

        rs = cmd.ExecuteReader

        If Not rs.HasRows Then
            rs.Close()
            Exit Sub
        End If

        ' i counts from 1, so row i - 1 is the row just added by Rows.Add(1).
        i = 1
        Do While rs.Read()

            With rs

                DG.Rows.Add(1)

                DG.Rows(i - 1).Cells(0).Value = rs!Rcodarticolo
                ' Cell 1 takes the code from Tipologie, not from Giacenze, so it is null whenever
                ' the join found no type.
                DG.Rows(i - 1).Cells(1).Value = rs!CodTipologia
                DG.Rows(i - 1).Cells(2).Value = rs!Descrizione
                DG.Rows(i - 1).Cells(3).Value = rs!DescTipologia
                DG.Rows(i - 1).Cells(4).Value = rs!Giacenza

                i = i + 1
            End With
        Loop
        rs.Close()



    End Sub

    ''' <summary>
    ''' Lets the user choose the source warehouse and then reloads the grid with that warehouse's
    ''' stock.
    ''' </summary>
    Private Sub CMD_ListaDaMagazzini_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaDaMagazzini.Click

        Dim ListaMAg As New CLS_Magazzino(True)
        Dim Listaform As New FRM_Lista

        ListaMAg.CaricalistaMagazzino(Listaform.ListView1, Listaform, "")
        Listaform.ShowDialog()

        If Listaform.DialogResult = Windows.Forms.DialogResult.OK Then

            TXT_CodDaMagazzino.Text = Listaform.Codice_Selezionato
            TXT_DAMagazzino.Text = Listaform.Descrizione_Selezionata
        End If


        ' The list's own connection is closed whether or not a warehouse was chosen.
        ListaMAg.ChiudiConnessione()
        ' Annullamento dell'istanza.
        ListaMAg = Nothing

        ' AndAlso keeps an empty text from being compared with 0. A code of "0" skips the reload.
        ' On Cancel the earlier code stays, so the grid for that code is loaded again.
        If TXT_CodDaMagazzino.Text <> "" AndAlso TXT_CodDaMagazzino.Text <> 0 Then
            conn.ConnectionString = strConn
            conn.Open()

            CaricaDatagridRighe(DataGridView1)

            conn.Close()
        End If


    End Sub

    ''' <summary>
    ''' Sets only the destination fields; the grid always shows the source warehouse.
    ''' </summary>
    Private Sub CMD_ListaaMagazzini_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaaMagazzini.Click

        Dim ListaMAg As New CLS_Magazzino(True)
        Dim Listaform As New FRM_Lista

        ListaMAg.CaricalistaMagazzino(Listaform.ListView1, Listaform, "")
        Listaform.ShowDialog()

        If Listaform.DialogResult = Windows.Forms.DialogResult.OK Then

            TXT_CodAMagazzino.Text = Listaform.Codice_Selezionato
            TXT_AMagazzino.Text = Listaform.Descrizione_Selezionata
        End If


        ListaMAg.ChiudiConnessione()
        ' Annullamento dell'istanza.
        ListaMAg = Nothing


    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        Dim title As Object

        title = e.Button.Tag
        ' Buttons are told apart by their Tag, not their caption, so Traduci can rename them
        ' without affecting this dispatch.
        Select Case title
            Case "Esci"

                Close()

            Case "Salva"

                Salva()


        End Select

    End Sub

 
    Private Sub Salva()
        ' Pushes the cell being edited into its Value so the check and the loop below read it.
        DataGridView1.CommitEdit(DataGridViewDataErrorContexts.Commit)
        TXT_AMagazzino.Focus()
        ' Validation runs before conn is opened, so a rejected save leaves the database untouched.
        If ControlloTrasferimento() = False Then
            Exit Sub
        End If
        Dim i As Integer

        conn.ConnectionString = strConn
        conn.Open()
        ' The Finally closes conn even if an update throws, and the exception then skips the
        ' success message.
        Try

        Dim Qtastr As String
        Dim CodArticolo As Long
        Dim Codtipologia As Integer

        For i = 0 To DataGridView1.Rows.Count - 1

            ' A blank cell gives Nothing, which VB compares as equal to "", so that row is skipped
            ' below.
            Qtastr = (DataGridView1.Rows(i).Cells("COl_QTA").Value)
            CodArticolo = (DataGridView1.Rows(i).Cells("COl_Rcodarticolo").Value)
            ' A type code of 0 means no type. The UPDATEs then touch only the rows of that article
            ' in that warehouse whose type is missing.
            Codtipologia = IIf(IsDBNull(DataGridView1.Rows(i).Cells("COl_RcodTipologia").Value), 0, DataGridView1.Rows(i).Cells("COl_RcodTipologia").Value)

            If Qtastr <> "" Then

                ' Only existing Giacenze rows are updated and no row is inserted, so the
                ' destination changes only where a row for that article, warehouse and type
                ' already exists.
                strsql = "UPDATE Giacenze SET giacenza=giacenza+? WHERE Rcodarticolo=? AND RcodMagazzino=?"

                If Codtipologia <> 0 Then

                    strsql = strsql & " AND RcodTipologia=?"

                Else
                    strsql = strsql & " AND (RcodTipologia IS NULL OR RcodTipologia NOT IN (SELECT CodTipologia FROM Tipologie))"
                End If

                Dim cmd As New OleDb.OleDbCommand(strsql, conn)
                ' OleDb binds ? parameters by position. They must be added in the order quantity,
                ' article, warehouse, then type, matching the SQL text.
                cmd.Parameters.AddWithValue("?", CDbl(Qtastr))
                cmd.Parameters.AddWithValue("?", CodArticolo)
                cmd.Parameters.AddWithValue("?", CLng(TXT_CodAMagazzino.Text))
                If Codtipologia <> 0 Then
                    cmd.Parameters.AddWithValue("?", Codtipologia)
                End If
                cmd.ExecuteNonQuery()

                ' Uses the same filter on the source warehouse and subtracts the quantity added
                ' above. Example: moving 4 of an article with stock 10 leaves 6 in the source.
                strsql = "UPDATE Giacenze SET giacenza=giacenza-? WHERE Rcodarticolo=? AND RcodMagazzino=?"

                If Codtipologia <> 0 Then

                    strsql = strsql & " AND RcodTipologia=?"

                Else
                    strsql = strsql & " AND (RcodTipologia IS NULL OR RcodTipologia NOT IN (SELECT CodTipologia FROM Tipologie))"
                End If

                Dim cmd1 As New OleDb.OleDbCommand(strsql, conn)
                cmd1.Parameters.AddWithValue("?", CDbl(Qtastr))
                cmd1.Parameters.AddWithValue("?", CodArticolo)
                cmd1.Parameters.AddWithValue("?", CLng(TXT_CodDaMagazzino.Text))
                If Codtipologia <> 0 Then
                    cmd1.Parameters.AddWithValue("?", Codtipologia)
                End If

                cmd1.ExecuteNonQuery()

            End If
            
        Next
        
            ' Reloading shows the reduced source stock and clears the typed quantities.
            CaricaDatagridRighe(DataGridView1)
        Finally
            conn.Close()
        End Try

        MsgBox(My.Resources._FRM_TrasferimentoGiacenze.Trasferimentoeffettuatoconsuccesso, MsgBoxStyle.Information, "Trasferimento")

    End Sub

    ''' <summary>
    ''' A row passes when its quantity is empty, or numeric, not negative and not above the stock shown. After the
    ''' rows, both warehouses must be chosen and must differ.
    ''' </summary>
    Private Function ControlloTrasferimento() As Boolean
        Dim Qtastr As String
        Dim i As Integer

        For i = 0 To DataGridView1.Rows.Count - 1

            ' Appending "" turns a Nothing cell into an empty string, so IsNumeric and the checks
            ' below work on it.
            Qtastr = (DataGridView1.Rows(i).Cells("COl_QTA").Value) & ""

            If Not IsNumeric(Qtastr) And Qtastr <> "" Then
                ' Cell 2 holds the article description, which names the offending row in the
                ' message.
                MsgBox(My.Resources._FRM_TrasferimentoGiacenze.AttenzioneinserirevalorenumericoperiltrasferimentodiquantitAnellarticolo & " : " & DataGridView1.Rows(i).Cells(2).Value)
                Return False
            End If
            If Qtastr <> "" Then
                ' Example: with a stock of 10, "10" passes, while "12" or "-1" is rejected. A
                ' quantity of 0 passes and leads to updates that change nothing.
                If CDbl(Qtastr) < 0 OrElse CDbl(Qtastr) > DataGridView1.Rows(i).Cells("COL_Effettiva").Value Then
                    MsgBox(My.Resources._FRM_TrasferimentoGiacenze.AttenzioneinserirevalorenumericougualeominorealladisponibilitAdiquestomagazzinoperiltrasferimentonellarticolo & " :" & DataGridView1.Rows(i).Cells(2).Value)

                    Return False
                End If
            End If

        Next


        If TXT_CodDaMagazzino.Text = "" Then
            MsgBox(My.Resources._FRM_TrasferimentoGiacenze.Attenzioneinserireilmagazzinoodipartenza, MsgBoxStyle.Critical, "Trasferimento")
            Return False

        End If

        If TXT_CodAMagazzino.Text = "" Then
            MsgBox(My.Resources._FRM_TrasferimentoGiacenze.Attenzioneinserireilmagazzinoodidestinazione, MsgBoxStyle.Critical, "Trasferimento")
            Return False

        End If

        ' Compares the warehouse descriptions, not the codes.
        If TXT_AMagazzino.Text = TXT_DAMagazzino.Text Then
            MsgBox("Attenzione si sta cercando di trasferire le giacenze nello stesso magazzino", MsgBoxStyle.Critical, "Trasferimento")
            Return False

        End If

        Return True
    End Function

    ''' <summary>
    ''' Replaces the form, label, column and toolbar captions with resource strings for the current
    ''' UI culture.
    ''' </summary>
    Private Sub Traduci()
        Me.Text = My.Resources._FRM_TrasferimentoGiacenze.TrasferimentoGiacenze
        Me.LBL_DaMagazzino.Text = My.Resources._FRM_TrasferimentoGiacenze.DaMagazzino
        Me.Label1.Text = My.Resources._FRM_TrasferimentoGiacenze.Amagazzino
        Me.Label2.Text = My.Resources._FRM_TrasferimentoGiacenze.GiacenzeDelMagazzinoDiPartenza

        COL_Articolo.HeaderText = My.Resources._FRM_TrasferimentoGiacenze.Articolo
        COl_QTA.HeaderText = My.Resources._FRM_TrasferimentoGiacenze.Quantita
        Col_Tipologia.HeaderText = My.Resources._FRM_TrasferimentoGiacenze.Tipologia
        COL_Effettiva.HeaderText = My.Resources._FRM_TrasferimentoGiacenze.Giacenza

        Toolb_Salva.Text = My.Resources._FRM_TrasferimentoGiacenze.Salva
        ToolBarEsc.Text = My.Resources._FRM_TrasferimentoGiacenze.Esci

    End Sub
End Class
