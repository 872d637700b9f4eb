' Shows a list of entries that CLS_Pedane loads into ListView1. The user can pick a column by
' clicking its header, narrow to a row by typing a prefix, open FRM_Pedane to add or edit an
' entry, or print the list. On load the UI culture is set and captions are translated before the
' list is filled. Each dialog that returns OK triggers a reload and a status bar refresh. The
' public fields keep the last selection for the caller, and Colonna is shared between the header
' click and the search.
Partial Public Class FRM_ListaPedane
    Inherits System.Windows.Forms.Form

    '************************
    '*	Form FRM_Lista		*
    '************************
    'Dichiarazione di variabili
    Public Codice_Selezionato As String
    Public Descrizione_Selezionata As String
    Public DescrizioneSub1 As String
    ''' <summary>
    ''' Column index the search compares against; it is 0 (the item text) until a header is clicked.
    ''' </summary>
    Public Colonna As Integer

#Region " Codice generato da Progettazione Windows Form "

    Public Sub New()
        MyBase.New()

        'Chiamata richiesta da Progettazione Windows Form.
        InitializeComponent()
        'Aggiungere il codice di inizializzazione dopo la chiamata a InitializeComponent

    End Sub

#End Region

    Private Sub FRM_Lista_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Compares (nameCult = "it-IT") with False, so switching the culture and translating
        ' happen only for cultures other than it-IT.
        If nameCult = "it-IT" = False Then
            Dim MsCult As New System.Globalization.CultureInfo(nameCult)
            Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Traduci()
        End If
        ' The list is filled before the status bar is updated so the count shown matches the
        ' loaded rows.
        CaricaPosizioni()
        AggiornaStatusBar()
    End Sub

    Private Sub AggiornaStatusBar()
        ' The status text is a resource prefix followed by the current row count.
        StatusBar1.Text = My.Resources._FRM_ListaPedane.Numerorecordinseriti & ListView1.Items.Count
    End Sub

    Private Sub ScriviHandle()
        ' Overwrites the named file with the form's window handle written as text.
        Dim FS As System.IO.StreamWriter = System.IO.File.CreateText(My.Resources._FRM_ListaPedane.logPointtxt)

        FS.WriteLine(Me.Handle.ToString)
        FS.Close()
    End Sub

    Private Sub CaricaPosizioni()
        Dim RSC As New CLS_Pedane(True)
        ' The helper fills ListView1 directly, and its connection is closed as soon as the load
        ' ends.
        RSC.CaricaListaPedane(ListView1, Me, "")
        RSC.ChiudiConnessione() : RSC = Nothing
    End Sub

    Private Sub SelezionaVoce()
        ' With no selection the public fields keep whatever values they held before.
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        Codice_Selezionato = ListView1.SelectedItems(0).Text
        Descrizione_Selezionata = ListView1.SelectedItems(0).SubItems(1).Text
        ' The third column is read only when the list has more than two columns.
        If ListView1.Columns.Count > 2 Then DescrizioneSub1 = ListView1.SelectedItems(0).SubItems(2).Text
    End Sub

    Private Sub ListView1_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView1.ColumnClick
        Colonna = e.Column

        ' Each header click flips the sort order and also makes that column the search target.
        If ListView1.Sorting = Windows.Forms.SortOrder.Ascending Then
            ListView1.Sorting = Windows.Forms.SortOrder.Descending
        Else
            ListView1.Sorting = Windows.Forms.SortOrder.Ascending
        End If
        Label1.Text = My.Resources._FRM_ListaPedane.Ricercaper & ListView1.Columns(Colonna).Text
    End Sub

    Private Sub Ricerca_Colonna(ByRef Colonna As Integer)
        If ListView1.Items.Count > 0 Then
            ' The first row is selected before matching, so it stays highlighted when the text is
            ' blank.
            ListView1.Items(0).Selected = True
            ListView1.Items(0).EnsureVisible()
        End If

        Dim RicercaUp As String = LCase(TXT_Ricerca.Text)
        Dim Lunghezza As Integer = Len(RicercaUp)
        ' Blank or whitespace-only text skips matching.
        If Trim(RicercaUp) = "" Then
        Else
            With ListView1
                For i As Integer = 0 To .Items.Count - 1
                    If Colonna = 0 Then
                        ' Case-insensitive prefix test, e.g. typing "ab" gives Lunghezza 2 and
                        ' Mid("Abc12",1,2) = "Ab", which lowercases to "ab" and matches; the loop
                        ' stops at the first match in list order.
                        If LCase(Mid(.Items(i).Text, 1, Lunghezza)) = RicercaUp Then
                            .Select()
                            .Items(i).Selected = True
                            .Items(i).EnsureVisible()
                            Exit Sub
                        End If
                    Else
                        If LCase(Mid(ListView1.Items(i).SubItems(Colonna).Text, 1, Lunghezza)) = RicercaUp Then
                            .Select()
                            .Items(i).Selected = True
                            .Items(i).EnsureVisible()
                            Exit Sub
                        End If
                    End If
                Next i
            End With
            ' Reached only when no row matched; it keeps the highlight visible while focus is in
            ' the text box.
            ListView1.HideSelection = False
        End If
    End Sub

    Private Sub TXT_Ricerca_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_Ricerca.TextChanged
        Ricerca_Colonna(Colonna)
        ' .Select() moved focus to the list, so focus and the caret go back to the end of the text
        ' to let typing continue.
        Me.TXT_Ricerca.Focus()
        TXT_Ricerca.SelectionStart = TXT_Ricerca.Text.Length
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs)

    End Sub

    Private Sub Nuovo()
        Dim Lista As New FRM_Pedane
        Lista.ShowDialog()
        ' The list is reloaded only when the dialog ends with OK.
        If Lista.DialogResult = Windows.Forms.DialogResult.OK Then
            CaricaPosizioni()
            AggiornaStatusBar()
        End If
    End Sub

    Private Sub Stampa()
        Dim PrintList As New FRM_PrintList
        ' The ListView itself is handed over, with the form caption used as the print header.
        PrintList.LST = ListView1
        PrintList.tbHeader.Text = Me.Text
        PrintList.ShowDialog()
    End Sub

    Private Sub ListView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.Click
        SelezionaVoce()
        Dim Lista As New FRM_Pedane
        ' The selected row's code is converted to Long so the dialog opens that entry; the code
        ' text must be numeric.
        Lista.CodPedana = CLng(Codice_Selezionato)
        Lista.ShowDialog()
        If Lista.DialogResult = Windows.Forms.DialogResult.OK Then
            CaricaPosizioni()
            AggiornaStatusBar()
        End If
    End Sub

    Private Sub ToolBar1_ButtonClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Button tags must equal these strings; Traduci assigns tags from the same resources, so
        ' the matching still works after translation.
        Select Case e.Button.Tag
            Case My.Resources._FRM_ListaPedane.Annulla
                TXT_Ricerca.Text = ""
            Case "Esc"
                Me.Close()
            Case My.Resources._FRM_ListaPedane.Seleziona
                SelezionaVoce()
            Case My.Resources._FRM_ListaPedane.Stampa
                Stampa()
            Case My.Resources._FRM_ListaPedane.Nuovo
                Nuovo()
        End Select
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Overwrites the toolbar captions, tooltips and tags, and sets a bold status bar font.
    ''' </summary>
    Private Sub Traduci()
        Label1.Text = My.Resources._FRM_ListaPedane.RicercaPerDescrizione
        StatusBar1.Font = New System.Drawing.Font(My.Resources._FRM_ListaPedane.MicrosoftSansSerif, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ToolBarButton1.Tag = My.Resources._FRM_ListaPedane.Nuovo
        ToolBarButton1.Text = My.Resources._FRM_ListaPedane.FDue
        ToolBarButton1.ToolTipText = My.Resources._FRM_ListaPedane.Inserisceunanuovavoce
        ToolBarButton2.Tag = My.Resources._FRM_ListaPedane.Stampa
        ToolBarButton2.Text = My.Resources._FRM_ListaPedane.FQuattr
        ToolBarButton2.ToolTipText = My.Resources._FRM_ListaPedane.Stampa
        ToolBarButton3.Tag = My.Resources._FRM_ListaPedane.help
        ToolBarButton3.Text = My.Resources._FRM_ListaPedane.FUno
        ToolBarButton3.ToolTipText = My.Resources._FRM_ListaPedane.Visualizzalaguidainlinea
        ToolBarButton5.Tag = My.Resources._FRM_ListaPedane.Esc
        ToolBarButton5.Text = My.Resources._FRM_ListaPedane.Esc
        ToolBarButton5.ToolTipText = My.Resources._FRM_ListaPedane.Escedallascermatadellalista
    End Sub

End Class
