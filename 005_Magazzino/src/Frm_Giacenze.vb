Imports MySql.Data.MySqlClient
Public Class FRM_Giacenze
    ''' <summary>
    ''' SelezionaVoce fills these three from the selected row (item text, column 1, column 2) before
    ''' closing with OK, so a caller can read them after ShowDialog returns.
    ''' </summary>
    Public Codice_Selezionato As String
    Public Descrizione_Selezionata As String
    Public DescrizioneSub1 As String
    ''' <summary>
    ''' Column the search box matches against. A header click sets it; until then it is 0, so the
    ''' search compares the item text.
    ''' </summary>
    Public Colonna As Integer
    Private NumeroGiacenzaSelezionata As Long

    ''' <summary>
    ''' Used only during Load. Every other method creates its own CLS_Giacenze and closes its
    ''' connection.
    ''' </summary>
    Dim ObjGiacenze As CLS_Giacenze
    Private Sub FRM_Lista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The UI culture is switched and the controls relabelled only when nameCult differs from
        ' "it-IT"; otherwise the designer text stays.
        If nameCult <> "it-IT" Then


            Dim c As New System.Globalization.CultureInfo(nameCult)
            ' Set before Traduci so the resource lookups there return strings for nameCult.
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Traduci()
        End If

        ObjGiacenze = New CLS_Giacenze
        ' Fills ListView1 with an empty third argument. The connection is closed right after.
        ObjGiacenze.CaricaGiacenzaArticoli(ListView1, Me, "")
        ObjGiacenze.ChiudiConnessione()
        ObjGiacenze = Nothing
        ScriviHandle()
    End Sub

    Private Sub ScriviHandle()
        ' Writes this form's window handle as text to the file named by the logPointtxt resource;
        ' CreateText replaces any existing file.
        Dim scrivi As IO.StreamWriter = IO.File.CreateText(My.Resources._FRM_Giacenze.logPointtxt)
        scrivi.WriteLine(Me.Handle.ToString)
        scrivi.Close()
    End Sub
    Private Sub SelezionaVoce()
        ' Does nothing when no row is selected.
        If ListView1.SelectedItems.Count = 0 Then Exit Sub

        Codice_Selezionato = ListView1.SelectedItems.Item(0).Text
        Descrizione_Selezionata = ListView1.SelectedItems(0).SubItems(1).Text
        ' Column 2 is read only when the list has more than two columns; otherwise DescrizioneSub1
        ' keeps its previous value.
        If ListView1.Columns.Count > 2 Then DescrizioneSub1 = ListView1.SelectedItems(0).SubItems(2).Text
        ' Setting OK lets a ShowDialog caller tell a selection apart from Esc, which closes
        ' without it.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
        Me.Close()
    End Sub

    Private Sub ListView1_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView1.ColumnClick
        Colonna = e.Column
        ' Each header click installs a new comparer and flips the order, even when the previous
        ' click was on another column. Example: ascending by column 0, then a click on column 2
        ' gives descending by column 2.
        Me.ListView1.ListViewItemSorter = New ListViewItemComparer(e.Column)
        If Me.ListView1.Sorting = SortOrder.Ascending Then
            Me.ListView1.Sorting = SortOrder.Descending
        Else
            Me.ListView1.Sorting = SortOrder.Ascending
        End If
        Label1.Text = My.Resources._FRM_Giacenze.Ricercaper & ListView1.Columns(Colonna).Text
        Me.ListView1.Sort()
    End Sub

    ''' <summary>
    ''' Case-insensitive prefix search. It selects the first row whose text in column Colonna starts
    ''' with the typed text: "ab" matches "ABC1" because both sides are lowered and Mid takes the
    ''' first 2 characters.
    ''' </summary>
    Private Sub Ricerca_Colonna(ByRef Colonna As Integer)
        ' With an empty box and at least one row, the first row is selected; the Trim check below
        ' then ends the search.
        If (ListView1.Items.Count > 0) And TXT_Ricerca.Text = "" Then
            ListView1.Items.Item(0).Selected = True
            ListView1.Items.Item(0).EnsureVisible()
        End If

        Dim LC As String
        Dim L As Integer
        LC = LCase(TXT_Ricerca.Text)
        L = Len(LC)

        ' Whitespace-only input ends here without moving the selection.
        If Trim(LC) = "" Then Exit Sub

        ' Keeps the highlight visible while focus goes back to the text box.
        ListView1.HideSelection = False
        Dim i As Integer

        With ListView1
            For i = 0 To .Items.Count - 1
                If Colonna = 0 Then
                    If LCase(Mid(.Items(i).Text, 1, L)) = LC Then
                        .Select()
                        .Items(i).Selected = True
                        .Items(i).EnsureVisible()
                        ' Focus and caret return to the end of the search box so typing can
                        ' continue after a match.
                        TXT_Ricerca.Focus()
                        TXT_Ricerca.SelectionStart = Len(TXT_Ricerca.Text)
                        Exit Sub
                    End If
                Else
                    If LCase(Mid(ListView1.Items(i).SubItems(Colonna).Text, 1, L)) = LC Then
                        .Select()
                        .Items(i).Selected = True
                        .Items(i).EnsureVisible()
                        TXT_Ricerca.Focus()
                        TXT_Ricerca.SelectionStart = Len(TXT_Ricerca.Text)
                        Exit Sub
                    End If
                End If
            Next
        End With

    End Sub

    Private Sub TXT_Ricerca_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Ricerca.TextChanged
        Ricerca_Colonna(Colonna)
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' The button's Tag string picks the action; any other tag does nothing.
        Select Case e.Button.Tag
            Case "Annulla"
                ' Clearing the box raises TextChanged, which reruns the search and selects the
                ' first row.
                TXT_Ricerca.Text = ""
            Case "Esc"
                Me.Close()
            Case "Seleziona"
                SelezionaVoce()
            Case "Salva"
                Salva()
            Case "Stampa"
                Stampa()
        End Select
    End Sub
    Private Sub Stampa()
        ' Passes this form's title and ListView to the print form; an error from the dialog is
        ' shown as a message.
        Dim ObjStampa As New FRM_StampaListView
        ObjStampa.Titolo = Me.Text
        ObjStampa.Listview1 = Me.ListView1
        Try
            ObjStampa.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Changes only the displayed list: the value goes into column 3 of the selected row, and
    ''' nothing is stored until Salva.
    ''' </summary>
    Private Sub ImpostaGiacenza()
        If ListView1.SelectedItems.Count = 0 Then
            MsgBox("no item selected")
        ElseIf Not IsNumeric(TXT_Giacenze.Text) Then
            MsgBox(My.Resources._FRM_Giacenze.Attenzioneinserirevalorenumerico, MsgBoxStyle.Critical, "")
        Else
            Dim ObjGiac As New CLS_Giacenze
            ListView1.SelectedItems(0).SubItems(3).Text = TXT_Giacenze.Text
            TXT_Giacenze.Text = ""
            ' Recolours the rows after the change.
            ObjGiac.ColoraGiacenzeResidue(ListView1)
            ObjGiac.ChiudiConnessione()
            ObjGiac = Nothing
        End If
    End Sub
    Private Sub Salva()
        Dim ObjSQL2 As New CLS_Giacenze
        Try
            ' Stores the list's contents, then reloads the list. The Finally closes the connection
            ' even if either call throws.
            ObjSQL2.SalvaGiacenze(ListView1)
            ObjSQL2.CaricaGiacenzaArticoli(ListView1, Me, "")
        Finally
            ObjSQL2.ChiudiConnessione()
            ObjSQL2 = Nothing
        End Try
        If Err.Number = 0 Then MsgBox(My.Resources._FRM_Giacenze.Salvataggioeseguitoconsuccesso, MsgBoxStyle.Information, "")
    End Sub
    Private Sub ListView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.DoubleClick


    End Sub

    Private Sub ListView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.Click
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        ' Column 3 holds the stock value that ImpostaGiacenza writes. Putting it in the box raises
        ' its TextChanged check.
        TXT_Giacenze.Text = ListView1.SelectedItems.Item(0).SubItems(3).Text
    End Sub

    Private Sub TXT_Giacenze_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_Giacenze.TextChanged
        ' An empty box is allowed so it can be cleared, as ImpostaGiacenza does, without a
        ' warning.
        If TXT_Giacenze.Text = "" Then Exit Sub
        ' Text such as "12a" brings the warning; all the text is then selected so the next
        ' keystroke replaces it.
        If Not IsNumeric(TXT_Giacenze.Text) Then
            MsgBox(My.Resources._FRM_Giacenze.Attenzioneinserirevalorenumerico, MsgBoxStyle.Critical, "")
            TXT_Giacenze.Focus()
            TXT_Giacenze.SelectionStart = 0
            TXT_Giacenze.SelectionLength = Len(TXT_Giacenze.Text)
        End If
    End Sub

    Private Sub CMD_Giacenze_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Giacenze.Click
        ImpostaGiacenza()
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Replaces the designer text with resource strings for the current UI culture, including the
    ''' status bar font's family name.
    ''' </summary>
    Private Sub Traduci()
        Label1.Text = My.Resources._FRM_Giacenze.RicercaPerDescrizione
        ToolBarButton1.Text = My.Resources._FRM_Giacenze.Salva
        ToolBarButton1.ToolTipText = My.Resources._FRM_Giacenze.Occorresalvarepereffettuarelemodificheimpostateallegiacenze

        ToolBarButton5.Text = My.Resources._FRM_Giacenze.Annulla
        ToolBarButton6.Text = My.Resources._FRM_Giacenze.Stampa
        ToolBarButton7.Text = My.Resources._FRM_Giacenze.Esc
        StatusBar1.Font = New System.Drawing.Font(My.Resources._FRM_Giacenze.MicrosoftSansSerif, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Text = My.Resources._FRM_Giacenze.Giacenza
        CMD_Giacenze.Text = My.Resources._FRM_Giacenze.ImpostaGiacenza
    End Sub
End Class
