''' <summary>
''' Shows a filterable list of pallet sales and lets the user pick one row, which is handed back to
''' the caller. Cls_VenditaPedane fills the list from four text-box filters: pallet code, carrier
''' code, start date and end date. The picker buttons and clearing a description box reload the list
''' at once. Typing in the search box jumps to a row whose value in the chosen column starts with
''' the typed text; clicking a header chooses that column. Enter, a row click or the select button
''' store the row's values in the public fields, set DialogResult to OK and close, so callers read
''' those fields after ShowDialog.
''' </summary>
Public Class FRM_ListaVenditaPedane
    ''' <summary>
    ''' SelezionaVoce fills these four fields from the chosen row: item text, subitem 1 and, when
    ''' the list has more than two columns, subitems 2 and 3.
    ''' </summary>
    Public Codice_Selezionato As String
    Public Descrizione_Selezionata As String
    Public DescrizioneSub1 As String
    Public Data As String

    ''' <summary>
    ''' Column index that Ricerca_Colonna searches; it stays 0 (the item text) until a header is
    ''' clicked.
    ''' </summary>
    Public Colonna As Integer

    Private Sub FRM_Fattura_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim KeyAscii As Short = CShort(Asc(e.KeyChar))

        Select Case KeyAscii
            ' Escape (ASCII 27) closes the form without setting DialogResult, so the caller sees
            ' no selection.
            Case 27
                Me.Close()
        End Select

    End Sub

    Private Sub FRM_Lista_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' For any culture other than Italian, the UI culture is set and the captions are
        ' retranslated on every key down, before the key itself is handled.
        If nameCult <> "it-IT" Then
            Dim ci As New System.Globalization.CultureInfo(nameCult)
            Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Traduci()
        End If


        Dim KeyCode As Short = CShort(e.KeyCode)
        Dim Shift As Short = CShort(e.KeyData \ &H10000)

        Select Case KeyCode
            Case System.Windows.Forms.Keys.Enter
                SelezionaVoce()
        End Select
    End Sub

    Private Sub ListView1_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView1.ColumnClick
        ' A header click does two things: it makes that column the search target and it flips the
        ' sort direction.
        Colonna = e.Column

        If ListView1.Sorting = SortOrder.Ascending Then
            ListView1.Sorting = SortOrder.Descending
        Else
            ListView1.Sorting = SortOrder.Ascending
        End If
        Label1.Text = "Ricerca per: " & ListView1.Columns.Item(Colonna).Text
    End Sub

    ''' <summary>
    ''' The first row is selected before the text is checked, so an empty search leaves the first
    ''' row highlighted. Matching is a case-insensitive prefix test: searching "ab" takes Mid(text,
    ''' 1, 2) of "ABC1" as "AB", which lowercases to "ab" and matches. The scan stops at the first
    ''' hit; if no row from the second onward matches, the first row stays selected.
    ''' </summary>
    Private Sub Ricerca_Colonna(ByRef Colonna As Integer)
        Dim Riga As Integer

        If ListView1.Items.Count > 0 Then
            ListView1.Items(0).Selected = True
            ListView1.Items(0).EnsureVisible()
        End If
        Dim LISTARicerca As String
        LISTARicerca = LCase(TXT_Ricerca.Text)
        Dim LunghezzaTesto As Integer


        LunghezzaTesto = Len(LISTARicerca)
        If Trim(LISTARicerca) = "" Then Exit Sub

        With ListView1
            ' ripartenza dal top
            For Riga = 1 To .Items.Count - 1
                ' Column 0 is the item's own Text; the other columns are read through SubItems.
                If Colonna = 0 Then
                    If LCase(Mid(.Items(Riga).Text, 1, LunghezzaTesto)) = LISTARicerca Then
                        .Select()
                        .Items.Item(Riga).Selected = True
                        .Items.Item(Riga).EnsureVisible()
                        Exit Sub
                    End If
                Else
                    If LCase(Mid(Me.ListView1.Items(Riga).SubItems(Colonna).Text, 1, LunghezzaTesto)) = LISTARicerca Then
                        .Select()
                        .Items.Item(Riga).Selected = True
                        .Items.Item(Riga).EnsureVisible()
                        Exit Sub
                    End If
                End If
            Next Riga
            Me.ListView1.HideSelection = False
        End With
    End Sub

    Private Sub TXT_Ricerca_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_Ricerca.TextChanged
        Ricerca_Colonna(Colonna)
        ' Focus goes back to the text box with the caret at its end, because selecting a row moves
        ' focus into the list.
        Me.TXT_Ricerca.Focus()
        Me.TXT_Ricerca.SelectionStart = Me.TXT_Ricerca.Text.Length
    End Sub

    Public Sub VisualizzaLista_Stampe()
        Dim ObjVenditaPedane As New Cls_VenditaPedane(True)
        ' Val turns an empty or non-numeric code into 0, and "12x" into 12, before CLng. The two
        ' dates are passed as the raw text of their boxes.
        ObjVenditaPedane.CaricaListaVendita(Me.ListView1, Me, "", CLng(Val(Me.TXT_CodPedana.Text)), CLng(Val(Me.TXT_CodTrasportatore.Text)), TXT_InizioData.Text, TXT_FIneData.Text)

        ObjVenditaPedane = Nothing
    End Sub

    Private Sub SelezionaVoce()
        ' With nothing selected the form stays open and the public fields keep their old values.
        If Me.ListView1.SelectedItems.Count = 0 Then Exit Sub
        Codice_Selezionato = Me.ListView1.SelectedItems.Item(0).Text
        Descrizione_Selezionata = Me.ListView1.SelectedItems.Item(0).SubItems(1).Text

        ' A list with more than two columns is expected to have at least four, because index 3 is
        ' read as well.
        If Me.ListView1.Columns.Count > 2 Then
            DescrizioneSub1 = Me.ListView1.SelectedItems.Item(0).SubItems(2).Text
            Data = Me.ListView1.SelectedItems.Item(0).SubItems(3).Text
        End If
        ' DialogResult is set before Close so the caller's ShowDialog returns OK.
        Me.DialogResult = DialogResult.OK

        Me.Close()
    End Sub

    Private Sub TXT_CodPedana_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        VisualizzaLista_Stampe()
        ' Reloads the list and writes the row count into the status bar, as the Load handler does.
        Me.StatusBar1.Panels(0).Text = My.Resources._FRM_ListaVenditaPedane.RecordInseriti & Me.ListView1.Items.Count
    End Sub

    ''' <summary>
    ''' A single click on a row selects it and closes the form at once.
    ''' </summary>
    Private Sub ListView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.Click
        Me.SelezionaVoce()
    End Sub

    Private Sub Stampa()
        Dim FrmSTampa As New FRM_PrintList
        ' The print form is given this ListView itself, and the window caption is used as the
        ' print header.
        FrmSTampa.LST = ListView1
        FrmSTampa.tbHeader.Text = Me.Text
        FrmSTampa.ShowDialog()
    End Sub

    Private Sub CercaStampa()
        ' Only the Cerca button checks the dates before reloading; the picker buttons and the
        ' cleared boxes reload without this check.
        If Not Controllo() Then
            Exit Sub
        End If
        VisualizzaLista_Stampe()
    End Sub

    ''' <summary>
    ''' An empty date is accepted as no limit. The start date is checked first, so at most one
    ''' message is shown, and the bad text is selected so it can be retyped.
    ''' </summary>
    Private Function Controllo() As Boolean
        If Me.TXT_InizioData.Text <> "" And Not IsDate(Me.TXT_InizioData.Text) Then
            MsgBox(My.Resources._FRM_ListaVenditaPedane.Attenzionedatanonvalida, CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), "Stampe")
            Me.TXT_InizioData.Focus()
            Me.TXT_InizioData.SelectionStart = 0
            Me.TXT_InizioData.SelectionLength = Len(Me.TXT_InizioData.Text)

            Return False
        End If
        If Me.TXT_FIneData.Text <> "" And Not IsDate(Me.TXT_FIneData.Text) Then
            MsgBox(My.Resources._FRM_ListaVenditaPedane.Attenzionedatanonvalida, CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle), "Stampe")
            Me.TXT_FIneData.Focus()
            Me.TXT_FIneData.SelectionStart = 0
            Me.TXT_FIneData.SelectionLength = Len(Me.TXT_FIneData.Text)
            Return False
        End If
        Return True
    End Function

    Private Sub CMD_Cliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Trasportatore.Click
        Dim clsAnagarfiche As New CLS_Anagrafiche
        Dim FRMLISTA As New FRM_Lista
        ' Fills the picker list; the connection is closed before the dialog is shown, so the
        ' picker only shows rows loaded here.
        clsAnagarfiche.CaricaListaAnagrafiche(FRMLISTA.ListView1, FRMLISTA, False, True, False, False, False, False, False, False)
        clsAnagarfiche.ChiudiCOnnessione()
        clsAnagarfiche = Nothing

        FRMLISTA.ShowDialog()
        If FRMLISTA.DialogResult = DialogResult.OK Then
            Me.TXT_Tasportatore.Text = FRMLISTA.Descrizione_Selezionata
            Me.TXT_CodTrasportatore.Text = FRMLISTA.Codice_Selezionato
        End If
        ' The list is reloaded even when the picker is cancelled.
        VisualizzaLista_Stampe()
    End Sub

    Private Sub TXT_Nominativo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_Tasportatore.TextChanged
        ' Clearing the carrier description also clears its code, which Val turns into 0 during the
        ' reload.
        If Me.TXT_Tasportatore.Text = "" Then
            Me.TXT_CodTrasportatore.Text = ""
            VisualizzaLista_Stampe()
        End If
    End Sub

    Private Sub CMD_InizioData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_InizioData.Click
        Dim FRMCALEND As New frm_Data

        FRMCALEND.ShowDialog()
        ' The filter changes only when a date is confirmed; a cancelled calendar leaves the box
        ' and the list unchanged.
        If FRMCALEND.DialogResult = DialogResult.OK Then
            TXT_InizioData.Text = FRMCALEND.in_DataSelezionata
            VisualizzaLista_Stampe()
        End If

    End Sub

    Private Sub CMD_FineData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_FineData.Click
        Dim FRMCALEND As New frm_Data

        FRMCALEND.ShowDialog()
        If FRMCALEND.DialogResult = DialogResult.OK Then
            TXT_FIneData.Text = FRMCALEND.in_DataSelezionata
            VisualizzaLista_Stampe()
        End If
    End Sub

    Private Sub FRM_ListaStampe1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This count shows however many rows the list holds when the form loads.
        Me.StatusBar1.Panels(0).Text = My.Resources._FRM_ListaVenditaPedane.RecordInseriti & Me.ListView1.Items.Count
    End Sub

    Private Sub CMD_ListaPedane_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaPedane.Click
        Dim FRMLISTA As New FRM_Lista
        Dim clsArt As New CLS_Pedane(True)
        ' The empty string is passed as the third argument, so the full pallet list is loaded for
        ' the picker.
        clsArt.CaricaListaPedane(FRMLISTA.ListView1, FRMLISTA, "")

        FRMLISTA.ShowDialog()
        If FRMLISTA.DialogResult = DialogResult.OK Then
            Me.TXT_Pedana.Text = FRMLISTA.Descrizione_Selezionata
            Me.TXT_CodPedana.Text = FRMLISTA.Codice_Selezionato
        End If
        clsArt = Nothing
        VisualizzaLista_Stampe()
    End Sub

    Private Sub TXT_Pedana_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_Pedana.TextChanged
        ' Clearing the pallet description also clears its code and reloads the list, removing that
        ' filter.
        If Me.TXT_Pedana.Text = "" Then
            Me.TXT_CodPedana.Text = ""
            VisualizzaLista_Stampe()
        End If
    End Sub

    Private Sub ToolBar1_ButtonClick_1(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Dim item As Object
        item = e.Button.Tag

        ' Toolbar buttons are told apart by their Tag. Three tags are fixed strings, while the
        ' select button's tag is compared with a resource string, so it must match the localized
        ' text.
        If item = "Esc" Then
            Me.Close()
            Exit Sub
        End If
        If item = My.Resources._FRM_ListaVenditaPedane.Seleziona Then
            SelezionaVoce()
            Exit Sub
        End If

        If item = "Cerca" Then
            CercaStampa()
            Exit Sub
        End If
        If item = "Stampa" Then
            Stampa()
            Exit Sub
        End If
    End Sub

#Region "Traduzione"
    Private Sub Traduci()
        ' Every caption is replaced by its resource string for the current UI culture; the picker
        ' buttons all receive the same resource.
        Me.Label1.Text = My.Resources._FRM_ListaVenditaPedane.Ricercaper
        Me.Label2.Text = My.Resources._FRM_ListaVenditaPedane.Pedana
        Me.HelpProvider1.SetHelpString(Me.TXT_Tasportatore, My.Resources._FRM_ListaVenditaPedane.Immettereilclientepervisualizzateidocumentirelativi)
        Me.CMD_Trasportatore.Text = My.Resources._FRM_ListaVenditaPedane.PointPointPoint
        Me.Label3.Text = My.Resources._FRM_ListaVenditaPedane.Trasportatore
        Me.HelpProvider1.SetHelpString(Me.TXT_InizioData, My.Resources._FRM_ListaVenditaPedane.Dataincuicominciarelaricercaseomessapartedalladatadelprimodocumento)
        Me.HelpProvider1.SetHelpString(Me.TXT_FIneData, My.Resources._FRM_ListaVenditaPedane.Dataincuiconcluderelaricercaseomessoriporteraladatadellultimodocum)
        Me.HelpProvider1.SetHelpString(Me.TXT_Pedana, My.Resources._FRM_ListaVenditaPedane.Immettereilclientepervisualizzateidocumentirelativi)
        Me.CMD_InizioData.Text = My.Resources._FRM_ListaVenditaPedane.PointPointPoint
        Me.Label4.Text = My.Resources._FRM_ListaVenditaPedane.DaData
        Me.CMD_FineData.Text = My.Resources._FRM_ListaVenditaPedane.PointPointPoint
        Me.Label5.Text = My.Resources._FRM_ListaVenditaPedane.AData
        Me.CMD_ListaPedane.Text = My.Resources._FRM_ListaVenditaPedane.PointPointPoint
        Me.ToolBarButton1.Text = My.Resources._FRM_ListaVenditaPedane.Stampa
        Me.ToolBarButton3.Text = My.Resources._FRM_ListaVenditaPedane.Cerca
        Me.ToolBarButton2.Text = My.Resources._FRM_ListaVenditaPedane.Esc
        Me.Text = My.Resources._FRM_ListaVenditaPedane.FRM_Lista
    End Sub
#End Region

End Class
