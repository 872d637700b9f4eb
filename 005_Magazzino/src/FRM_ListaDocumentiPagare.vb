Public Class FRM_ListaDocumentiPagare

    ' modificato da FRM_ListaStampe1 in FRM_ListaDocumentiPagare

    Public Codice_Selezionato As String
    Public Descrizione_Selezionata As String
    Public DescrizioneSub1 As String
    Public Data As String
    Public Colonna As Integer
    Private Sub ListView1_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView1.ColumnClick

        Colonna = e.Column
        ' Colonna only picks the column that Ricerca_Colonna matches against. The ListView's own
        ' Sorting orders rows by the first column's text.
        If ListView1.Sorting = SortOrder.Ascending Then
            ListView1.Sorting = SortOrder.Descending
        Else
            ListView1.Sorting = SortOrder.Ascending
        End If
        Label1.Text = "Ricerca per: " & ListView1.Columns(Colonna).Text

    End Sub

    Private Sub Ricerca_Colonna(ByRef Colonna As Integer)
        Dim i As Integer
        Dim Testo As String
        Dim Lunghezza As Integer
        Dim A As System.Windows.Forms.ListView

        If ListView1.Items.Count > 0 Then
            ListView1.Items(0).Selected = True
            ListView1.Items(0).EnsureVisible()
        End If
        Testo = LCase(TXT_Ricerca.Text)
        Lunghezza = Len(Testo)
        If Trim(Testo) = "" Then Exit Sub
        A = ListView1

        ' The first row was selected above and the scan starts at index 1, so when nothing
        ' matches, or the text is blank, the selection stays on the first row.
        For i = 1 To A.Items.Count - 1
            If Colonna = 0 Then
                ' The match is a case-insensitive prefix: Testo "ros" finds "Rossi". Mid returns
                ' the whole text when it is shorter than Lunghezza, so shorter texts never match.
                If LCase(Mid(A.Items(i).Text, 1, Lunghezza)) = Testo Then
                    A.Select()
                    A.Items(i).Selected = True
                    A.Items(i).EnsureVisible()
                    Exit Sub
                End If
            Else
                If LCase(Mid(ListView1.Items(i).SubItems(Colonna).Text, 1, Lunghezza)) = Testo Then
                    A.Select()
                    A.Items(i).Selected = True
                    A.Items(i).EnsureVisible()
                    Exit Sub
                End If

            End If
        Next
        A = Nothing
        ListView1.HideSelection = False

    End Sub
    Private Sub TXT_Ricerca_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_Ricerca.TextChanged
        Ricerca_Colonna(Colonna)
    End Sub

    Public Sub VisualizzaLista_Stampe(ByVal Tipo As String, Optional ByVal CodCLiente As Long = 0, Optional ByVal datainizio As String = "", Optional ByVal datafine As String = "")
        Dim k As New CLS_StampeContabilita
        ' The query uses the current text of the date, type and customer boxes, so callers must
        ' fill those controls before calling. An empty code box gives Val = 0.
        k.CaricaListaDocumentiDaPagare(Me.ListView1, Me, TXT_InizioData.Text, TXT_FIneData.Text, TXT_TipoStampa.Text, Val(TXT_CodCLiente.Text))
        k.ChiudiConnessione()
        k = Nothing
    End Sub

    Public Sub VisualizzaLista_StampeCarico(ByVal Tipo As String, Optional ByVal CodCLiente As Long = 0, Optional ByVal datainizio As String = "", Optional ByVal datafine As String = "")
        Dim k As New CLS_StampeContabilita
        ' The same rule applies on the Carico tab: filters come from the Carico date boxes,
        ' CBB_TipoStampaCarico and the hidden supplier code.
        k.CaricaListaDocumentiDaPagareCarico(Me.LST_DocumentiCarico, Me, TXT_DaDataCarico.Text, TXT_AdataCarico.Text, CBB_TipoStampaCarico.Text, Val(TXT_CodFornitore.Text))
        k.ChiudiConnessione()
        k = Nothing
    End Sub

    Private Sub SelezionaVoce()

        ' With nothing selected the form stays open and the public fields keep their values.
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        Codice_Selezionato = ListView1.SelectedItems(0).Text
        Descrizione_Selezionata = ListView1.SelectedItems(0).SubItems(1).Text
        ' Subitems 2 and 3 are read only when the list has more than two columns.
        If ListView1.Columns.Count > 2 Then
            DescrizioneSub1 = ListView1.SelectedItems(0).SubItems(2).Text
            Data = ListView1.SelectedItems(0).SubItems(3).Text
        End If
        ' DialogResult is set before Close so that the caller of ShowDialog sees OK and can read
        ' the public fields.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()

    End Sub
    Private Sub TXT_TipoStampa_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_TipoStampa.SelectedValueChanged
        If Controllo() = False Then Exit Sub
        VisualizzaLista_Stampe(TXT_TipoStampa.Text, Val(TXT_CodCLiente.Text), TXT_InizioData.Text, TXT_FIneData.Text)

    End Sub

    Private Sub ListView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.Click

    End Sub


    Private Sub TXT_TipoStampa_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_TipoStampa.SelectedIndexChanged


    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs)

    End Sub
    Private Sub SalvaCarico()
        Dim k As New CLS_StampeContabilita
        k.SalvaDocumentiDaPagareCarico(Me.LST_DocumentiCarico)
        k.ChiudiConnessione()
        k = Nothing
        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_ListaDocumentiPagare.Salvataggioeseguitoconsuccesso, MsgBoxStyle.Information, "Documenti da Pagare")
        End If
        ' Both tabs are reloaded after a save, not only the Carico one.
        CaricaListe()
    End Sub
    Private Sub Salva()
        Dim k As New CLS_StampeContabilita
        k.SalvaDocumentiDaPagare(Me.ListView1)
        k.ChiudiConnessione()
        k = Nothing
        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_ListaDocumentiPagare.Salvataggioeseguitoconsuccesso, MsgBoxStyle.Information, "Documenti da Pagare")
        End If
        ' Both tabs are reloaded after a save, not only the Scarico one.
        CaricaListe()
    End Sub
    Private Sub Stampa()
        Dim A As New FRM_PrintList
        ' The printout always takes ListView1, with the form title as its header.
        A.LST = ListView1
        A.tbHeader.Text = Me.Text
        A.ShowDialog()
    End Sub
    Private Sub CercaStampa()
        If Controllo() = False Then Exit Sub

        VisualizzaLista_Stampe(TXT_TipoStampa.Text, Val(TXT_CodCLiente.Text), TXT_InizioData.Text, TXT_FIneData.Text)

    End Sub
    Private Sub CercaStampaCarico()

        VisualizzaLista_StampeCarico(TXT_TipoStampa.Text, Val(TXT_CodFornitore.Text), TXT_DaDataCarico.Text, TXT_AdataCarico.Text)

    End Sub

    ''' <summary>
    ''' Empty date boxes pass. A non-empty box that is not a date gets focus with its text selected,
    ''' and Exit Function returns the default False. Only the Scarico boxes are checked.
    ''' </summary>
    Private Function Controllo() As Boolean
        If TXT_InizioData.Text <> "" And IsDate(TXT_InizioData.Text) = False Then
            MsgBox(My.Resources._FRM_ListaDocumentiPagare.Attenzionedatanonvalida, MsgBoxStyle.Critical, "Stampe")
            TXT_InizioData.Focus()
            TXT_InizioData.SelectionStart = 0
            TXT_InizioData.SelectionLength = Len(TXT_InizioData.Text)
            Exit Function
        End If
        If TXT_FIneData.Text <> "" And IsDate(TXT_FIneData.Text) = False Then
            MsgBox(My.Resources._FRM_ListaDocumentiPagare.Attenzionedatanonvalida, MsgBoxStyle.Critical, "Stampe")
            TXT_FIneData.Focus()
            TXT_FIneData.SelectionStart = 0
            TXT_FIneData.SelectionLength = Len(TXT_FIneData.Text)
            Exit Function
        End If

        Return True
    End Function

    Private Sub TXT_Nominativo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_Nominativo.TextChanged
        ' The hidden code is set only by the picker, so typing a name does not filter. Clearing
        ' the name is what drops the customer filter and reloads the list.
        If TXT_Nominativo.Text = "" Then
            TXT_CodCLiente.Text = ""
            If Controllo() = False Then Exit Sub
            VisualizzaLista_Stampe(TXT_TipoStampa.Text, Val(TXT_CodCLiente.Text), TXT_InizioData.Text, TXT_FIneData.Text)
        End If

    End Sub

    Private Sub CMD_InizioData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMD_InizioData.Click
        Dim h As New frm_Data
        h.ShowDialog()
        If h.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.TXT_InizioData.Text = h.in_DataSelezionata
            If Controllo() = False Then Exit Sub
            VisualizzaLista_Stampe(TXT_TipoStampa.Text, Val(TXT_CodCLiente.Text), TXT_InizioData.Text, TXT_FIneData.Text)
        End If
    End Sub

    Private Sub CMD_FineData_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMD_FineData.Click
        Dim h As New frm_Data
        h.ShowDialog()
        If h.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.TXT_FIneData.Text = h.in_DataSelezionata
            If Controllo() = False Then Exit Sub
            VisualizzaLista_Stampe(TXT_TipoStampa.Text, Val(TXT_CodCLiente.Text), TXT_InizioData.Text, TXT_FIneData.Text)
        End If
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

    End Sub

    Private Sub FRM_ListaStampe1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The designer texts are Italian, so translation runs only for other cultures. The UI
        ' culture must be set before Traduci so that the resource lookups use it.
        If nameCult <> "it-IT" Then
            Dim CultInfo As Globalization.CultureInfo: CultInfo = New System.Globalization.CultureInfo(nameCult) ' recupera l'oggetto cultura attuale
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            ' nuovo oggetto CultureInfo
            Traduci()


        End If
        Me.StatusBar1.Panels(0).Text = My.Resources._FRM_ListaDocumentiPagare.RecordInseriti & Me.ListView1.Items.Count
        Me.StatusBar2.Panels(0).Text = My.Resources._FRM_ListaDocumentiPagare.RecordInseriti & Me.LST_DocumentiCarico.Items.Count
        CaricaListe()
    End Sub

    Private Sub CaricaListe()
        VisualizzaLista_Stampe(TXT_TipoStampa.Text, Val(TXT_CodCLiente.Text), TXT_InizioData.Text, TXT_FIneData.Text)
        VisualizzaLista_StampeCarico(TXT_TipoStampa.Text, Val(TXT_CodCLiente.Text), TXT_InizioData.Text, TXT_FIneData.Text)
    End Sub

    Private Sub CMD_ListaAnagrafiche_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMD_ListaAnagrafiche.Click
        Dim h As New FRM_Lista
        Dim k As New CLS_Anagrafiche
        k.CaricaListaAnagrafiche(h.ListView1, h, False, False, False, False, False, False, False, False)
        h.ShowDialog()
        ' On cancel the previous name and code stay, and the list is still reloaded below.
        If h.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Nominativo.Text = h.Descrizione_Selezionata
            TXT_CodCLiente.Text = h.Codice_Selezionato

        End If
        k.ChiudiCOnnessione()
        k = Nothing
        If Controllo() = False Then Exit Sub
        VisualizzaLista_Stampe(TXT_TipoStampa.Text, Val(TXT_CodCLiente.Text), TXT_InizioData.Text, TXT_FIneData.Text)
    End Sub

    Private Sub ToolBar1_ButtonClick_1(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Buttons are told apart by Tag, which keeps the fixed Italian names set in the designer.
        ' Traduci changes only Text, so these comparisons hold in every language.
        Dim Tasto As Object = e.Button.Tag

        If Tasto = "Esc" Then
            Me.Close()
        ElseIf Tasto = My.Resources._FRM_ListaDocumentiPagare.Seleziona Then
            SelezionaVoce()
        ElseIf Tasto = "Cerca" Then
            CercaStampa()
        ElseIf Tasto = "Stampa" Then
            Stampa()
        ElseIf Tasto = "Salva" Then
            Salva()
        End If

    End Sub

    Private Sub ToolBar2_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar2.ButtonClick
        Dim Tasto As Object = e.Button.Tag

        If Tasto = "Esc" Then Me.Close()


    End Sub

    Private Sub ToolBar3_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar3.ButtonClick
        Dim Tasto As Object = e.Button.Tag

        If Tasto = "Esc" Then
            Me.Close()
        ElseIf Tasto = My.Resources._FRM_ListaDocumentiPagare.Seleziona Then
            SelezionaVoce()
        ElseIf Tasto = "Cerca" Then
            CercaStampaCarico()
        ElseIf Tasto = "Stampa" Then
            Stampa()
        ElseIf Tasto = "Salva" Then
            SalvaCarico()
        End If

    End Sub

    Private Sub TXT_FOrnitoreCarico_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TXT_FOrnitoreCarico.TextChanged
        ' Clearing the supplier name drops the code but does not reload the list. The next search
        ' or save picks up the change.
        If TXT_FOrnitoreCarico.Text = "" Then
            TXT_CodFornitore.Text = ""
        End If
    End Sub

    Private Sub CMD_ListaFornitoriCarico_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMD_ListaFornitoriCarico.Click
        Dim k As New CLS_Anagrafiche
        Dim A As New FRM_Lista
        Call k.CaricaListaAnagrafiche(A.ListView1, A, True, False, False, False, False, False, False, False)
        ' The connection is closed before the dialog opens, because the list is already filled.
        k.ChiudiCOnnessione()
        k = Nothing
        A.ShowDialog()
        If A.DialogResult = Windows.Forms.DialogResult.OK Then
            Me.TXT_FOrnitoreCarico.Text = A.Descrizione_Selezionata
            Me.TXT_CodFornitore.Text = A.Codice_Selezionato

        End If

    End Sub

    Private Sub Traduci()

        Label5.Text = My.Resources._FRM_ListaDocumentiPagare.AData
        CMD_FineData.Text = My.Resources._FRM_ListaDocumentiPagare.PointPointPoint
        Label4.Text = My.Resources._FRM_ListaDocumentiPagare.DaData
        CMD_InizioData.Text = My.Resources._FRM_ListaDocumentiPagare.PointPointPoint
        Label3.Text = My.Resources._FRM_ListaDocumentiPagare.Cliente
        Label2.Text = My.Resources._FRM_ListaDocumentiPagare.TipoStampe
        Label1.Text = My.Resources._FRM_ListaDocumentiPagare.Ricercaper
        ' Clearing before refilling keeps the Italian designer items out of the translated list.
        TXT_TipoStampa.Items.Clear()
        TXT_TipoStampa.Items.AddRange(New Object() {My.Resources._FRM_ListaDocumentiPagare.Fattura, My.Resources._FRM_ListaDocumentiPagare.ddt})
        TXT_TipoStampa.Text = My.Resources._FRM_ListaDocumentiPagare.Fattura
        CMD_ListaAnagrafiche.Text = My.Resources._FRM_ListaDocumentiPagare.PointPointPoint
        TabPage1.Text = My.Resources._FRM_ListaDocumentiPagare.Scarico
        ToolBarButton6.Text = My.Resources._FRM_ListaDocumentiPagare.Salva
        ToolBarButton7.Text = My.Resources._FRM_ListaDocumentiPagare.Stampa
        ToolBarButton9.Text = My.Resources._FRM_ListaDocumentiPagare.Cerca
        ToolBarButton10.Text = My.Resources._FRM_ListaDocumentiPagare.Esc

        TabPage2.Text = My.Resources._FRM_ListaDocumentiPagare.Carico
        ToolBarButton5.Text = My.Resources._FRM_ListaDocumentiPagare.Salva
        ToolBarButton1.Text = My.Resources._FRM_ListaDocumentiPagare.Stampa
        ToolBarButton3.Text = My.Resources._FRM_ListaDocumentiPagare.Cerca
        ToolBarButton2.Text = My.Resources._FRM_ListaDocumentiPagare.Esc
        CMD_DaDataCarico.Text = My.Resources._FRM_ListaDocumentiPagare.PointPointPoint
        CBB_TipoStampaCarico.Items.AddRange(New Object() {My.Resources._FRM_ListaDocumentiPagare.FatturaAcquisto, "D.d.T"})
        Label6.Text = My.Resources._FRM_ListaDocumentiPagare.Fornitore
        Label7.Text = My.Resources._FRM_ListaDocumentiPagare.TipoStampe
        Label8.Text = My.Resources._FRM_ListaDocumentiPagare.AData
        CMD_AdataCarico.Text = My.Resources._FRM_ListaDocumentiPagare.PointPointPoint
        Label9.Text = My.Resources._FRM_ListaDocumentiPagare.Ricercaper
        CMD_ListaFornitoriCarico.Text = My.Resources._FRM_ListaDocumentiPagare.PointPointPoint
        Label10.Text = My.Resources._FRM_ListaDocumentiPagare.DaData
        ToolBarButton11.Text = My.Resources._FRM_ListaDocumentiPagare.Salva
        ToolBarButton12.Text = My.Resources._FRM_ListaDocumentiPagare.Stampa
        ToolBarButton14.Text = My.Resources._FRM_ListaDocumentiPagare.Cerca
        ToolBarButton15.Text = My.Resources._FRM_ListaDocumentiPagare.Esc
        Me.Text = My.Resources._FRM_ListaDocumentiPagare.ListaCheckvb
    End Sub
End Class
