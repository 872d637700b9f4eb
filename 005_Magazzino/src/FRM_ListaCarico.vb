''' <summary>
''' A search form for "carico" records: Cerca fills ListView1 through CLS_Carico using the warehouse
''' code, supplier code and start/end date boxes. The picker buttons open FRM_Lista or frm_Data
''' dialogs to fill those boxes. Typing in TXT_Ricerca jumps to the first row whose text in the
''' column last clicked starts with the typed text. Clicking a row copies its columns into the
''' public fields and closes the form with DialogResult OK, so the caller reads them after
''' ShowDialog.
''' </summary>
Public Class FRM_ListaCarico
    Public Codice_Selezionato As String
    Public Descrizione_Selezionata As String
    Public DescrizioneSub1 As String ' x memorizzare una descrizine secondaria
    ''' <summary>
    ''' Index of the column last clicked in the list header. Ricerca_Colonna searches this column,
    ''' and 0 means the item's own text.
    ''' </summary>
    Public Colonna As Integer

    ''' <summary>
    ''' Nothing happens without a selected row. When the list has two columns or fewer,
    ''' DescrizioneSub1 keeps whatever value it had before.
    ''' </summary>
    Private Sub SelezionaVoce()
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        Codice_Selezionato = ListView1.SelectedItems(0).Text
        Descrizione_Selezionata = ListView1.SelectedItems(0).SubItems(1).Text
        If ListView1.Columns.Count > 2 Then DescrizioneSub1 = ListView1.SelectedItems(0).SubItems(2).Text
        ' Setting DialogResult to OK is what lets the caller tell a real choice from a plain
        ' close.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub
    ''' <summary>
    ''' Clicking any header only flips the list's single Sorting order. The clicked column is kept
    ''' for searching and shown in Label1.
    ''' </summary>
    Private Sub ListView1_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView1.ColumnClick
        Me.Colonna = e.Column
        If ListView1.Sorting = SortOrder.Ascending Then
            ListView1.Sorting = SortOrder.Descending
        Else
            ListView1.Sorting = SortOrder.Ascending
        End If
        Me.Label1.Text = My.Resources._FRM_ListaCarico.Ricercaper & ListView1.Columns(Me.Colonna).Text
    End Sub
    ''' <summary>
    ''' Selecting row 0 first means the selection rests on the first row when the box is empty or
    ''' nothing matches.
    ''' </summary>
    Private Sub Ricerca_Colonna(ByRef colonna As Integer)
        Dim i As Integer

        If ListView1.Items.Count > 0 Then
            ListView1.Items(0).Selected = True
            ListView1.Items(0).EnsureVisible()
        End If
        Dim Val As String = LCase(Me.TXT_Ricerca.Text)

        ' The match is a case-insensitive prefix test on the first Lun characters. For example,
        ' "ab" gives Lun 2, and Mid("ABC12",1,2) lowercased is "ab", so that row matches.
        Dim Lun As Integer = Len(Val)
        ' Text made only of spaces stops the search after row 0 is selected.
        If Trim(Val) = "" Then
            Exit Sub
        End If
        With ListView1
            ' Rows are scanned in their current display order, and the first match wins.
            For i = 0 To .Items.Count - 1
                If colonna = 0 Then
                    If LCase(Mid(.Items.Item(i).Text, 1, Lun)) = Val Then
                        .Select()
                        .Items.Item(i).Selected = True
                        .Items.Item(i).EnsureVisible()
                        Exit Sub
                    End If
                Else
                    If LCase(Mid(ListView1.Items(i).SubItems(colonna).Text, 1, Lun)) = Val Then
                        .Select()
                        .Items.Item(i).Selected = True
                        .Items.Item(i).EnsureVisible()
                        Exit Sub
                    End If
                End If
            Next
        End With
        ' This line is reached only when the loop finds no match.
        ListView1.HideSelection = False

    End Sub

    ''' <summary>
    ''' This runs on every keystroke. The search calls .Select() on the list, so focus and the caret
    ''' are put back at the end of the box to let typing go on.
    ''' </summary>
    Private Sub TXT_Ricerca_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Ricerca.TextChanged
        Ricerca_Colonna(Me.Colonna)
        Me.TXT_Ricerca.Focus()
        Me.TXT_Ricerca.SelectionStart = Me.TXT_Ricerca.Text.Length
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Buttons are told apart by their Tag string. "Annulla" clears the box, which fires
        ' TextChanged and sends the selection back to row 0.
        Select Case e.Button.Tag
            Case "Annulla"
                Me.TXT_Ricerca.Text = ""
            Case "Esc"
                Me.Close()
            Case "Seleziona"
                SelezionaVoce()
            Case "Stampa"
                Stampa()
            Case "Cerca"
                Cerca()
        End Select
    End Sub
    Private Sub Cerca()
        Dim Cl_Carico As New CLS_Carico(True)
        ' Val turns an empty or non-numeric code box into 0, while the dates are passed as raw
        ' text.
        Cl_Carico.CaricaListaCarico(ListView1, Me, Val(TXT_CodMagazzino.Text), Val(TXT_CodFornitore.Text), TXT_DataInizio.Text, TXT_DataFIne.Text)

        Me.StatusBar1.Panels(0).Text = My.Resources._FRM_ListaCarico.RecordInseriti & Me.ListView1.Items.Count

        ' The connection is closed only after the list is loaded and counted.
        Cl_Carico.ChiudiConnessione()
        Cl_Carico = Nothing
    End Sub
    Private Sub Stampa()
        Dim StampaList As New FRM_PrintList()
        ' The print form gets this same ListView object, so it prints the rows as they are shown,
        ' and the form caption becomes its header.
        StampaList.LST = Me.ListView1
        StampaList.tbHeader.Text = Me.Text
        StampaList.ShowDialog()
    End Sub


    ''' <summary>
    ''' A single click on a row selects it and closes the form.
    ''' </summary>
    Private Sub ListView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.Click
        SelezionaVoce()
    End Sub

    Private Sub CMD_ListaFornitori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaFornitori.Click
        Dim Cl_Anagrafiche As New CLS_Anagrafiche
        Dim FrmLista As New FRM_Lista
        Cl_Anagrafiche.CaricaListaAnagrafiche(FrmLista.ListView1, FrmLista, True, False, False, False, False, False, False, False) 'Carico solo ifornitori

        ' The connection is closed before the picker is shown, because the list is already filled.
        Cl_Anagrafiche.ChiudiCOnnessione()
        Cl_Anagrafiche = Nothing
        FrmLista.ShowDialog()
        If FrmLista.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.TXT_Fornitore.Text = FrmLista.Descrizione_Selezionata
            Me.TXT_CodFornitore.Text = FrmLista.Codice_Selezionato
        End If
    End Sub

    ''' <summary>
    ''' Unlike the supplier picker, this connection stays open while the dialog is shown.
    ''' </summary>
    Private Sub CMD_Magazzino_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Magazzino.Click
        Dim Cl_Magazzino As New CLS_Magazzino(True)
        Dim FRMListaMag As New FRM_Lista
        Cl_Magazzino.CaricalistaMagazzino(FRMListaMag.ListView1, FRMListaMag, "")
        FRMListaMag.ShowDialog()
        If FRMListaMag.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.TXT_Magazzino.Text = FRMListaMag.Descrizione_Selezionata
            Me.TXT_CodMagazzino.Text = FRMListaMag.Codice_Selezionato
        End If
        Cl_Magazzino.ChiudiConnessione()
        Cl_Magazzino = Nothing

    End Sub

    ''' <summary>
    ''' Clearing the name also clears the code, so Cerca then passes Val("") = 0.
    ''' </summary>
    Private Sub TXT_Fornitore_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Fornitore.TextChanged
        If Me.TXT_Fornitore.Text = "" Then Me.TXT_CodFornitore.Text = ""
    End Sub

    Private Sub TXT_Magazzino_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Magazzino.TextChanged
        If Me.TXT_Magazzino.Text = "" Then Me.TXT_CodMagazzino.Text = ""
    End Sub

    Private Sub FRM_ListaCarico_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Captions are translated only for a culture other than it-IT. CurrentUICulture is set
        ' before Traduci so that the resource lookups return the localized strings.
        If nameCult <> "it-IT" Then
            Dim Culture As New System.Globalization.CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Traduci()
        End If

        ' This shows the count of rows already in the list when the form opens.
        Me.StatusBar1.Panels(0).Text = My.Resources._FRM_ListaCarico.RecordInseriti & Me.ListView1.Items.Count
    End Sub

    Private Sub CMD_DataInizio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_DataInizio.Click
        Dim FRMData As New frm_Data
        FRMData.ShowDialog()
        If FRMData.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.TXT_DataInizio.Text = FRMData.in_DataSelezionata
        End If
    End Sub
    ''' <summary>
    ''' Button1 is the end-date picker, the counterpart of CMD_DataInizio.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim FRMData As New frm_Data
        FRMData.ShowDialog()
        If FRMData.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.TXT_DataFIne.Text = FRMData.in_DataSelezionata
        End If
    End Sub
    Private Sub Traduci()
        ' Label1 is reset to the description-search caption, whatever column Colonna holds.
        Label1.Text = My.Resources._FRM_ListaCarico.RicercaPerDescrizione
        ToolBarButton6.Text = My.Resources._FRM_ListaCarico.Stampa
        ToolBarButton1.Text = My.Resources._FRM_ListaCarico.Cerca
        ToolBarButton7.Text = My.Resources._FRM_ListaCarico.Esc
        StatusBar1.Font = New System.Drawing.Font(My.Resources._FRM_ListaCarico.MicrosoftSansSerif, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Text = My.Resources._FRM_ListaCarico.Fornitore
        Button1.Text = My.Resources._FRM_ListaCarico.PointPointPoint
        Label8.Text = My.Resources._FRM_ListaCarico.DataFine
        CMD_DataInizio.Text = My.Resources._FRM_ListaCarico.PointPointPoint
        Label7.Text = My.Resources._FRM_ListaCarico.Datainizio
        CMD_ListaFornitori.Text = My.Resources._FRM_ListaCarico.PointPointPoint
        Label3.Text = My.Resources._FRM_ListaCarico.Magazzino
        CMD_Magazzino.Text = My.Resources._FRM_ListaCarico.PointPointPoint
        Label4.Text = My.Resources._FRM_ListaCarico.TOTPointStampe
        Label6.Text = My.Resources._FRM_ListaCarico.TOTPointiva
    End Sub
End Class
