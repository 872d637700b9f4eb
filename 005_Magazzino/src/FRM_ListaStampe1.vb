''' <summary>
''' Lists documents loaded by CLS_Stampe and returns the chosen row to the caller through public
''' fields, with DialogResult OK. The list can be filtered by type, customer code and a date range.
''' The type combo, the customer picker, both date pickers, clearing the customer name and the
''' search button all validate the dates with Controllo and then call VisualizzaLista_Stampe, which
''' reloads the list, recomputes the totals from columns 5 and 6 and updates the record count. A
''' column click sets Colonna, the column that the search box matches by case-insensitive prefix.
''' Enter, a click or the select button copies the row into the public fields and closes the form.
''' </summary>
Public Class FRM_ListaStampe1
    ''' <summary>
    ''' Codice_Selezionato and Descrizione_Selezionata are filled by SelezionaVoce just before the
    ''' form closes with OK; the caller reads them after ShowDialog returns.
    ''' </summary>
    Public Codice_Selezionato As String
    Public Descrizione_Selezionata As String
    ''' <summary>
    ''' DescrizioneSub1 and Data are assigned only when the list has more than two columns;
    ''' otherwise they keep whatever value they had.
    ''' </summary>
    Public DescrizioneSub1 As String
    Public Data As String
    ''' <summary>
    ''' Index of the column the search box matches; 0 means the item text, and any other value reads
    ''' that sub-item. A header click changes it.
    ''' </summary>
    Public Colonna As Integer


    Private Sub FRM_Fattura_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))
        Select Case KeyAscii
            ' Key code 27 is Escape, which closes the form without setting DialogResult to OK.
            Case 27
                Me.Close()
        End Select
    End Sub

    Private Sub FRM_Lista_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim KeyCode As Short = CShort(e.KeyCode)
        Dim Shift As Short = CShort(e.KeyData \ &H10000)
        Select Case KeyCode
            ' Key code 13 is Enter, which confirms the current row the same way a click does.
            Case 13
                SelezionaVoce()
        End Select
    End Sub

    Private Sub ListView1_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView1.ColumnClick
        ' One click both picks the search column and flips the sort order; with no custom sorter,
        ' the ListView sorts by item text, whichever column was clicked.
        Colonna = e.Column
        If ListView1.Sorting = SortOrder.Ascending Then
            ListView1.Sorting = SortOrder.Descending
        Else
            ListView1.Sorting = SortOrder.Ascending
        End If
        ' Shows the user which column the search box now matches.
        Label1.Text = "Ricerca per: " & ListView1.Columns(Colonna).Text
    End Sub

    ''' <summary>
    ''' Row 0 is selected before the scan, so a row is still highlighted when nothing matches.
    ''' Example: typing "Ros" gives LCaseLen 3, so a row reading "Rossi" matches because
    ''' Mid(...,1,3) lowercased is "ros", while "Ro" gives "ro" and does not match.
    ''' </summary>
    Private Sub Ricerca_Colonna(ByRef Colonna As Integer)
        Dim I As Integer
        Dim Item As ListViewItem
        Dim LCaseLen As Integer
        Dim LCaseStr As String
        Dim subItem As ListViewItem.ListViewSubItem
        If ListView1.Items.Count > 0 Then
            ListView1.Items.Item(0).Selected = True
            ListView1.Items.Item(0).EnsureVisible()

        End If

        LCaseStr = LCase(TXT_Ricerca.Text)
        With ListView1
            LCaseLen = Len(LCaseStr)

            ' Blank or empty search text leaves only the first row selected and exits before
            ' HideSelection is changed.
            If Trim(LCaseStr) = "" Then Exit Sub

            ' The scan starts at index 1; row 0 stays selected from above when no later row
            ' matches.
            For I = 1 To .Items.Count - 1

                ' Column 0 reads the item text directly; other columns read SubItems(Colonna),
                ' which must exist in every row.
                If Colonna = 0 Then
                    If LCase(Mid(.Items.Item(I).Text, 1, LCaseLen)) = LCaseStr Then
                        ' Focusing the list makes the selection visible while the user keeps
                        ' typing.
                        .Select()
                        .Items(I).Selected = True
                        .Items(I).EnsureVisible()

                        Exit Sub
                    End If
                Else
                    If LCase(Mid(ListView1.Items.Item(I).SubItems(Colonna).Text, 1, LCaseLen)) = LCaseStr Then
                        .Select()
                        .Items(I).Selected = True
                        .Items(I).EnsureVisible()

                        Exit Sub
                    End If
                End If
            Next
            ' Reached only when no row from index 1 onward matched the typed prefix.
            .HideSelection = False
        End With
    End Sub

    Private Sub TXT_Ricerca_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_Ricerca.TextChanged
        ' Every keystroke restarts the search from the top of the list.
        Call Ricerca_Colonna(Colonna)
    End Sub

    ''' <summary>
    ''' The totals and the record count in the status bar are recalculated here.
    ''' </summary>
    Public Sub VisualizzaLista_Stampe(ByVal Tipo As String, Optional ByVal CodCLiente As Long = 0, Optional ByVal datainizio As String = "", Optional ByVal datafine As String = "")
        Dim appoggio As New CLS_Stampe
        ' The loader fills ListView1 using the document type, the customer code (0 when the field
        ' is empty, since Val returns 0) and the date strings, which may be empty.
        appoggio.CaricaListaStampe(ListView1, Me, Tipo, CodCLiente, datainizio, datafine)
        appoggio = Nothing
        CalcolaTotali()
        ' The status bar shows the resource prefix followed by the current row count.
        StatusBar1.Panels.Item(0).Text = My.Resources._FRM_ListaStampe1.RecordInseriti & ListView1.Items.Count
    End Sub


    ''' <summary>
    ''' Nothing happens when no row is selected. Sub-item 1 is always read; when there are more than
    ''' two columns, sub-items 2 and 3 are read too, so such lists need at least four.
    ''' </summary>
    Private Sub SelezionaVoce()
        If ListView1.SelectedItems.Count = 0 Then Exit Sub

        Me.Codice_Selezionato = Me.ListView1.SelectedItems(0).Text
        Me.Descrizione_Selezionata = Me.ListView1.SelectedItems(0).SubItems(1).Text
        If Me.ListView1.Columns.Count > 2 Then
            Me.DescrizioneSub1 = Me.ListView1.SelectedItems(0).SubItems(2).Text
            Me.Data = Me.ListView1.SelectedItems(0).SubItems(3).Text
        End If

        ' Setting DialogResult to OK lets the caller tell a real choice apart from Escape or the
        ' Esc button, which close the form with Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()
    End Sub

    Private Sub TXT_TipoStampa_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_TipoStampa.SelectedValueChanged
        If Controllo() = False Then Exit Sub
        ' A change of type reloads the list only when both date fields pass Controllo.
        Call VisualizzaLista_Stampe(TXT_TipoStampa.Text, Val(TXT_CodCLiente.Text), TXT_InizioData.Text, TXT_FIneData.Text)
        StatusBar1.Panels.Item(0).Text = My.Resources._FRM_ListaStampe1.RecordInseriti & ListView1.Items.Count
    End Sub


    ''' <summary>
    ''' A single click confirms the row and closes the form at once.
    ''' </summary>
    Private Sub ListView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.Click
        Call SelezionaVoce()
    End Sub

    Private Sub TXT_TipoStampa_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_TipoStampa.SelectedIndexChanged

    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        ' Buttons are told apart by Tag; the select case compares against a resource string, so
        ' that button's Tag must equal the localized text.
        Select Case e.Button.Tag
            Case "Esc"
                Me.Close()
            Case My.Resources._FRM_ListaStampe1.Seleziona
                Call SelezionaVoce()
            Case "Cerca"
                Call CercaStampa()
            Case "Stampa"
                Stampa()

        End Select

    End Sub
    ''' <summary>
    ''' The print form receives the list control itself, and the window caption as its header.
    ''' </summary>
    Private Sub Stampa()
        Dim Stampe As New FRM_PrintList

        Stampe.LST = Me.ListView1

        Stampe.tbHeader.Text = Me.Text

        Stampe.ShowDialog()

    End Sub
    Private Sub CercaStampa()
        If Controllo() = False Then Exit Sub

        Call VisualizzaLista_Stampe(TXT_TipoStampa.Text, Val(TXT_CodCLiente.Text), TXT_InizioData.Text, TXT_FIneData.Text)

    End Sub

    ''' <summary>
    ''' An empty date field is accepted; a non-empty one must pass IsDate. The start date is checked
    ''' first, and the first invalid field gets focus with all of its text selected, so the user can
    ''' retype it.
    ''' </summary>
    Private Function Controllo() As Boolean
        If TXT_InizioData.Text <> "" And IsDate(TXT_InizioData.Text) = False Then
            MsgBox(My.Resources._FRM_ListaStampe1.Attenzionedatanonvalida, MsgBoxStyle.Critical, "Stampe")
            TXT_InizioData.Focus()
            TXT_InizioData.SelectionStart = 0
            TXT_InizioData.SelectionLength = Len(TXT_InizioData.Text)
            Return False
        ElseIf TXT_FIneData.Text <> "" And IsDate(TXT_FIneData.Text) = False Then
            MsgBox(My.Resources._FRM_ListaStampe1.Attenzionedatanonvalida, MsgBoxStyle.Critical, "Stampe")
            TXT_FIneData.Focus()
            TXT_FIneData.SelectionStart = 0
            TXT_FIneData.SelectionLength = Len(TXT_FIneData.Text)
            Return False
        Else
            Return True
        End If



    End Function

    Private Sub CMD_Cliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Cliente.Click
        Dim apriregistro As New FRM_Lista
        Dim Appoggio As New CLS_Anagrafiche

        ' The customer list is loaded into a new FRM_Lista before it is shown; its
        ' Codice_Selezionato and Descrizione_Selezionata are read back only on OK.
        Appoggio.CaricaListaAnagrafiche(apriregistro.ListView1, apriregistro, False, False, False, False, False, False, False, False)


        apriregistro.ShowDialog()

        If apriregistro.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Filling the name fires TXT_Nominativo_TextChanged, which does nothing here because
            ' the text is not empty.
            Me.TXT_Nominativo.Text = apriregistro.Descrizione_Selezionata
            Me.TXT_CodCLiente.Text = apriregistro.Codice_Selezionato
        End If
        ' The connection is closed whether or not a customer was chosen, and the list reloads in
        ' either case.
        Appoggio.ChiudiCOnnessione()
        Appoggio = Nothing
        If Controllo() = False Then Exit Sub
        Call VisualizzaLista_Stampe(TXT_TipoStampa.Text, Val(TXT_CodCLiente.Text), TXT_InizioData.Text, TXT_FIneData.Text)

    End Sub

    Private Sub TXT_Nominativo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Nominativo.TextChanged
        ' Clearing the name also clears the code, so Val gives 0 and the list reloads with
        ' customer code 0.
        If TXT_Nominativo.Text = "" Then
            TXT_CodCLiente.Text = ""
            If Controllo() = False Then Exit Sub
            VisualizzaLista_Stampe(TXT_TipoStampa.Text, Val(TXT_CodCLiente.Text), TXT_InizioData.Text, TXT_FIneData.Text)
        End If
    End Sub

    Private Sub CMD_InizioData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_InizioData.Click
        ' Only an OK from the date picker updates the start date and reloads; cancelling leaves
        ' both the field and the list unchanged.
        Dim frmDat As New frm_Data
        frmDat.ShowDialog()

        If frmDat.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_InizioData.Text = frmDat.in_DataSelezionata
            If Controllo() = False Then Exit Sub
            Call VisualizzaLista_Stampe(TXT_TipoStampa.Text, Val(TXT_CodCLiente.Text), TXT_InizioData.Text, TXT_FIneData.Text)
        End If
    End Sub

    Private Sub CMD_FineData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_FineData.Click
        ' Same flow as the start date, applied to the end-date field.
        Dim frmDat As New frm_Data
        frmDat.ShowDialog()

        If frmDat.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_FIneData.Text = frmDat.in_DataSelezionata
            If Controllo() = False Then Exit Sub
            Call VisualizzaLista_Stampe(TXT_TipoStampa.Text, Val(TXT_CodCLiente.Text), TXT_InizioData.Text, TXT_FIneData.Text)
        End If
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub

    Private Sub FRM_ListaStampe1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' For any culture other than it-IT, the thread's UI culture is switched so that
        ' My.Resources returns translated strings; Traduci then relabels the controls.
        If nameCult <> "it-IT" Then
            ' ** Imposta nameCult in Compenetrazione
            Dim CurrentCulture As New System.Globalization.CultureInfo(nameCult)

            ' ** Sincronizzo il thread del form
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)

            ' ** Traduco il form
            Traduci()
        End If

        ' The count reflects rows already loaded when the form appears, such as those from a
        ' VisualizzaLista_Stampe call made before it was shown.
        StatusBar1.Panels.Item(0).Text = My.Resources._FRM_ListaStampe1.RecordInseriti & ListView1.Items.Count

        CalcolaTotali()
    End Sub
    ''' <summary>
    ''' Every row needs at least seven sub-items. Adding the cell text to a Double converts it with
    ''' the current culture, so under it-IT the values "10,50" and "4,00" add up to 14.5, shown as
    ''' "14,50"; non-numeric text raises a conversion error.
    ''' </summary>
    Private Sub CalcolaTotali()
        Dim I As Integer
        Dim totale As Double
        Dim totaleiva As Double


        For I = 0 To ListView1.Items.Count - 1
            ' Empty cells are skipped, so rows without an amount do not break the sum.
            If ListView1.Items(I).SubItems(5).Text <> "" Then
                totaleiva = totaleiva + ListView1.Items(I).SubItems(5).Text


            End If
            If ListView1.Items(I).SubItems(6).Text <> "" Then
                totale = totale + ListView1.Items(I).SubItems(6).Text
            End If
        Next

        ' FormatNumber always shows two decimals in the current culture's format.
        TXT_TOTFatture.Text = FormatNumber(totale, 2)
        TXT_TOTIva.Text = FormatNumber(totaleiva, 2)
    End Sub
    Private Sub Traduci()

        With Me
            ' The combo is refilled with three localized entries, so any type picked earlier is
            ' dropped.
            .TXT_TipoStampa.Items.Clear()
            .TXT_TipoStampa.Items.AddRange(New Object() {My.Resources._FRM_ListaStampe1.Preventivo, My.Resources._FRM_ListaStampe1.Fattura, My.Resources._FRM_ListaStampe1.DPointdPointT})

            .ToolBarButton1.Text = My.Resources._FRM_ListaStampe1.Stampa
            .ToolBarButton3.Text = My.Resources._FRM_ListaStampe1.Cerca

            .ToolBarButton2.Text = My.Resources._FRM_ListaStampe1.Esc
            .Label1.Text = My.Resources._FRM_ListaStampe1.Ricercaper
            .Label2.Text = My.Resources._FRM_ListaStampe1.TipoStampe
            ' Help strings attach per-control F1 text through HelpProvider1, in the active UI
            ' language.
            .HelpProvider1.SetHelpString(Me.TXT_Nominativo, My.Resources._FRM_ListaStampe1.Immettereilclientepervisualizzateidocumentirelativi)
            .CMD_Cliente.Text = My.Resources._FRM_ListaStampe1.PointPointPoint
            .Label3.Text = My.Resources._FRM_ListaStampe1.Cliente
            .HelpProvider1.SetHelpString(Me.TXT_InizioData, My.Resources._FRM_ListaStampe1.Dataincuicominciarelaricercaseomessapartedalladatadelprimodocumento)
            .HelpProvider1.SetHelpString(Me.TXT_FIneData, My.Resources._FRM_ListaStampe1.Dataincuiconcluderelaricercaseomessoriporteraladatadellultimodocum)
            .HelpProvider1.SetHelpString(Me.TXT_TOTIva, My.Resources._FRM_ListaStampe1.TOTPointiva)
            .HelpProvider1.SetHelpString(Me.TXT_TOTFatture, My.Resources._FRM_ListaStampe1.TOTPointStampe)
            .CMD_InizioData.Text = My.Resources._FRM_ListaStampe1.PointPointPoint
            .Label4.Text = My.Resources._FRM_ListaStampe1.DaData
            .CMD_FineData.Text = My.Resources._FRM_ListaStampe1.PointPointPoint
            .Label5.Text = My.Resources._FRM_ListaStampe1.AData
            .Label6.Text = My.Resources._FRM_ListaStampe1.TOTPointiva
            .Label7.Text = My.Resources._FRM_ListaStampe1.TOTPointStampe


            ' The window caption is translated last; Stampa later reuses it as the print header.
            .Text = My.Resources._FRM_ListaStampe1.FRM_ListaStampeUno


        End With
    End Sub

End Class
