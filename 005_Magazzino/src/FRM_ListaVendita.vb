' Shows a list of rows that CLS_VenditaDiretta loads from a customer code, a registry code and two
' date texts, with a receipt total beside it. The caller reads the chosen row's code and
' descriptions from the public fields after ShowDialog returns OK. Typing in the search box
' selects the first row whose text in the last-clicked column starts with the typed text, ignoring
' case. Picker buttons fill the filter boxes from other dialogs, and picking a registry entry or
' clearing its name runs Cerca again, which reloads the list, the total and the row count.
Imports System.Globalization
Imports System.Threading
Public Class FRM_ListaVendita
    ''' <summary>
    ''' Filled only by SelezionaVoce just before it returns DialogResult OK, so they are meaningful
    ''' only after an OK result.
    ''' </summary>
    Public Codice_Selezionato, Descrizione_Selezionata As String
    Public DescrizioneSub1 As String
    ''' <summary>
    ''' Search column index, set by a header click; it starts at 0, so the search matches the item
    ''' text until a header is clicked.
    ''' </summary>
    Public Colonna As Integer

    Private Sub FRM_Lista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim culture As CultureInfo
        ' The UI culture is set before Traduci so that the resource lookups there resolve in that
        ' culture.
        If nameCult <> "it-IT" Then
            culture = New CultureInfo(nameCult)
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(nameCult)
            Call Traduci()
        End If


        ' Counts the rows already in the list when the form loads.
        StatusBar1.Panels(1).Text = My.Resources._FRM_ListaVendita.RecordInseriti & ListView1.Items.Count


        ' Guards the empty list, where Items(0) would throw.
        If ListView1.Items.Count > 0 Then
            ListView1.Focus()
            ListView1.Items(0).Selected = True

        End If
        ' Uses whatever filter texts the boxes hold at load time.
        Call RestituisciTOTScontrini()
    End Sub
    Private Sub SelezionaVoce()
        ' With nothing selected the fields keep their old values and the form stays open.
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        Codice_Selezionato = ListView1.SelectedItems.Item(0).Text
        Descrizione_Selezionata = ListView1.SelectedItems(0).SubItems(1).Text
        ' The third column is read only when it exists, otherwise DescrizioneSub1 keeps its
        ' previous value; SubItems(1) requires at least two columns.
        If ListView1.Columns.Count > 2 Then DescrizioneSub1 = ListView1.SelectedItems(0).SubItems(2).Text
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    ''' <summary>
    ''' Each header click flips the sort order and also makes that column the search column.
    ''' </summary>
    Private Sub ListView1_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView1.ColumnClick
        Colonna = e.Column
        If ListView1.Sorting = SortOrder.Ascending Then
            ListView1.Sorting = SortOrder.Descending
        Else
            ListView1.Sorting = SortOrder.Ascending
        End If
        Label1.Text = My.Resources._FRM_ListaVendita.Ricercaper & ListView1.Columns(Colonna).Text
    End Sub
    ''' <summary>
    ''' Prefix match: with the text "ab", t is 2 and an item "ABC" gives Mid = "AB", lowered to
    ''' "ab", so it matches.
    ''' </summary>
    Private Sub Ricerca_Colonna(ByRef Colonna As Integer)

        Dim Listitem As ListViewItem
        Dim t As Integer
        Dim str As String
        Dim sb As ListViewItem.ListViewSubItem
        ' Selecting the first row before the empty-text exit means that clearing the box returns
        ' to the top of the list.
        If ListView1.Items.Count > 0 Then
            ListView1.Items(0).Selected = True
            ListView1.Items(0).EnsureVisible()
        End If
        str = LCase(TXT_Ricerca.Text)
        t = Len(str)
        ' The exit test trims the text, but matching does not, so " a" only matches text that
        ' starts with a space.
        If Trim(str) = "" Then Exit Sub

        With ListView1
            ' Rows are checked in display order and the first match wins.
            For i As Integer = 0 To .Items.Count - 1  'dove finisce il ciclo

                If Colonna = 0 Then

                    If LCase(Mid(.Items(i).Text, 1, t)) = str Then
                        .Select()
                        .Items(i).Selected = True
                        .Items(i).EnsureVisible()
                        Exit Sub
                    End If
                Else

                    If LCase(Mid(ListView1.Items(i).SubItems(Colonna).Text, 1, t)) = str Then
                        .Select()
                        .Items(i).Selected = True
                        .Items(i).EnsureVisible()
                        Exit Sub
                    End If

                End If
            Next i
            ' Reached only when no row matched.
            ListView1.HideSelection = False
        End With
    End Sub

    Private Sub TXT_Ricerca_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Ricerca.TextChanged
        Ricerca_Colonna(Colonna)

        ' Select() on the list takes the focus, so it is handed back here with the caret at the
        ' end, letting the user keep typing.
        Me.TXT_Ricerca.Focus()
        TXT_Ricerca.SelectionStart = TXT_Ricerca.Text.Length
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        ' Dispatch is on the button Tag strings, which must match these literals exactly.
        Select Case e.Button.Tag

            Case "Annulla"
                ' Clearing the text fires TextChanged, which reselects the first row.
                TXT_Ricerca.Text = ""
            Case "Esc"

                Me.Close()
            Case "Seleziona"
                Call SelezionaVoce()

            Case "Stampa"
                Call Stampa()
            Case "Cerca"
                Call Cerca()
        End Select
    End Sub
    Private Sub Cerca()
        Dim L As New CLS_VenditaDiretta
        ' Val turns an empty code box into 0, and the dates are passed as raw text.
        Call L.CaricaListaMovimenti(ListView1, Me, Val(TXT_CodCliente.Text), Val(TXT_CodAnagrafiche.Text), Me.TXT_DataInizio.Text, Me.TXT_DataFIne.Text)

        L = Nothing
        ' The total is recomputed from the same filters, so it matches the reloaded list.
        Call RestituisciTOTScontrini()
        StatusBar1.Panels(1).Text = My.Resources._FRM_ListaVendita.RecordInseriti & ListView1.Items.Count
    End Sub
    Private Sub RestituisciTOTScontrini()
        Dim L As New CLS_VenditaDiretta
        TXT_TOT_Scontrini.Text = L.RestituisciTOTScontrino(Val(TXT_CodCliente.Text), Val(TXT_CodAnagrafiche.Text), Me.TXT_DataInizio.Text, Me.TXT_DataFIne.Text)

        L = Nothing
        ' Reformats the returned total with two decimals.
        TXT_TOT_Scontrini.Text = FormatNumber(TXT_TOT_Scontrini.Text, 2)

    End Sub
    Private Sub Stampa()

        Dim F As New FRM_PrintList
        ' The print form gets the live ListView itself, and this form's title as its header.
        F.LST = ListView1
        F.tbHeader.Text = Me.Text
        F.ShowDialog()

    End Sub

    ''' <summary>
    ''' A single click selects the row and closes the form right away.
    ''' </summary>
    Private Sub ListView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.Click
        Call SelezionaVoce()
    End Sub

    Private Sub TXT_Cliente_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Cliente.TextChanged
        ' Clearing the customer name also drops its code and reloads, so no stale code stays in
        ' the filter.
        If TXT_Cliente.Text = "" Then
            TXT_CodCliente.Text = ""
            Call Cerca()
        End If
    End Sub

    Private Sub CMD_DataInizio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_DataInizio.Click
        Dim F As New frm_Data
        F.ShowDialog()
        ' Only an OK result changes the date, and the list is not reloaded until Cerca runs.
        If F.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.TXT_DataInizio.Text = F.in_DataSelezionata
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim F As New frm_Data
        F.ShowDialog()
        If F.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.TXT_DataFIne.Text = F.in_DataSelezionata
        End If

    End Sub

    Private Sub ListView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListView1.KeyDown

    End Sub

    Private Sub ListView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ListView1.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        Select Case KeyAscii

            ' Enter selects the highlighted row the same way as a click.
            Case 13 'ENTER

                Call SelezionaVoce()

        End Select
    End Sub

    Private Sub CMD_ListaAnagrafiche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim F As New FRM_Lista
        Dim L As New CLS_Anagrafiche
        ' The picker list is filled and the connection closed before the modal FRM_Lista is shown.
        Call L.CaricaListaAnagrafiche(F.ListView1, F, False, False, False, False, False, False, False, False)

        Call L.ChiudiCOnnessione()
        L = Nothing

        F.ShowDialog()
        If F.DialogResult = System.Windows.Forms.DialogResult.OK Then
            TXT_Cliente.Text = F.Descrizione_Selezionata
            TXT_CodAnagrafiche.Text = F.Codice_Selezionato
            Call Cerca()

        End If
    End Sub

    Private Sub TXT_Anagrafiche_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Personale.TextChanged
        ' Clearing the personnel name drops TXT_CodAnagrafiche and reloads, as the customer box
        ' does.
        If TXT_Personale.Text = "" Then
            TXT_CodAnagrafiche.Text = ""
            Call Cerca()
        End If

    End Sub

    Private Sub CMD_ListaClienti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaClienti.Click
        Dim F As FRM_Lista
        Dim L As New CLS_Anagrafiche
        F = New FRM_Lista
        Call L.CaricaListaAnagrafiche(F.ListView1, F, False, False, False, False, False, False, False, False)

        Call L.ChiudiCOnnessione()
        Call L.ChiudiCOnnessione()
        L = Nothing

        F.ShowDialog()

        If F.DialogResult = System.Windows.Forms.DialogResult.OK Then
            TXT_Cliente.Text = F.Descrizione_Selezionata
            ' The chosen code fills the customer filter that Cerca passes first to
            ' CaricaListaMovimenti.
            TXT_CodCliente.Text = F.Codice_Selezionato
            Call Cerca()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim F As FRM_Lista
        Dim L As New CLS_Anagrafiche
        F = New FRM_Lista
        Call L.CaricaListaAnagrafiche(F.ListView1, F, False, False, False, False, False, False, False, False)

        Call L.ChiudiCOnnessione()
        Call L.ChiudiCOnnessione()
        L = Nothing

        F.ShowDialog()

        If F.DialogResult = System.Windows.Forms.DialogResult.OK Then
            TXT_Personale.Text = F.Descrizione_Selezionata
            ' This picker fills the personnel name and the registry code filter instead of the
            ' customer ones.
            TXT_CodAnagrafiche.Text = F.Codice_Selezionato
            Call Cerca()
        End If
    End Sub
    Private Sub Traduci()
        ' Captions come from the form's resource set, and every "..." picker button shares the
        ' same entry.
        Me.StatusBar1.Font = New Drawing.Font(My.Resources._FRM_ListaVendita.MicrosoftSansSerif, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Text = My.Resources._FRM_ListaVendita.RicercaPerDescrizione
        Me.ToolBarButton1.Text = My.Resources._FRM_ListaVendita.Seleziona
        Me.ToolBarButton5.Text = My.Resources._FRM_ListaVendita.Annulla
        Me.ToolBarButton6.Text = My.Resources._FRM_ListaVendita.Stampa
        Me.ToolBarButton2.Text = My.Resources._FRM_ListaVendita.Cerca
        Me.ToolBarButton7.Text = My.Resources._FRM_ListaVendita.Esc
        Me.Label2.Text = My.Resources._FRM_ListaVendita.Cliente
        Me.Button1.Text = My.Resources._FRM_ListaVendita.PointPointPoint
        Me.Label8.Text = My.Resources._FRM_ListaVendita.DataFine
        Me.CMD_DataInizio.Text = My.Resources._FRM_ListaVendita.PointPointPoint
        Me.Label7.Text = My.Resources._FRM_ListaVendita.Datainizio
        Me.Label18.Text = My.Resources._FRM_ListaVendita.Personale
        Me.Label3.Text = My.Resources._FRM_ListaVendita.TOTPointScontrini
        Me.Button2.Text = My.Resources._FRM_ListaVendita.PointPointPoint
        Me.CMD_ListaClienti.Text = My.Resources._FRM_ListaVendita.PointPointPoint
        Me.Text = My.Resources._FRM_ListaVendita.FRM_ListaVendita

    End Sub

End Class
