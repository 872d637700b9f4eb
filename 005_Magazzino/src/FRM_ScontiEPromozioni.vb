' Manages article promotions across three tabs: picking articles by category, sub-category and a
' code chosen from the warehouse-position list, setting a date range with either a fixed price or
' up to two discounts and saving it, and browsing existing promotions by date range to change or
' delete them. All data work goes through short-lived CLS_Sconti instances created for one action
' and released right after, while the form keeps its working state in its own controls. Filter
' changes refill the chooser list through AggiornaListaSceltaArticoli, and switching to the second
' tab copies the checked articles into LSW_Articoli. Inserts, edits and deletions reload the date
' tree through CaricaTreeview. Errors are read from the shared Err object, and toolbar actions are
' dispatched by comparing button Tags with localized resource strings.
#Region "Imports"
Imports MySql.Data.MySqlClient
#End Region


Public Class FRM_ScontiEpromozioni

    ''' <summary>
    ''' Switches the UI culture and retranslates before anything is loaded, so the lists and the
    ''' tree fill under the translated headers. When nameCult equals "it.IT", the controls keep
    ''' their initial texts and Tags. The form then opens on the article-selection tab.
    ''' </summary>
    Private Sub FRM_ScontiEpromozioni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If nameCult <> "it.IT" Then
            Dim cult As New System.Globalization.CultureInfo(nameCult)
            ' The resource lookups in Traduci read CurrentUICulture, so it has to be set before
            ' Traduci runs.
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Traduci()
        End If
        AggiornaListaSceltaArticoli()
        CaricaTreeview()
        TabControl1.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Creates or overwrites the file whose path comes from the form's resources, and writes this
    ''' window's handle as text on a single line.
    ''' </summary>
    Private Sub ScriviHandle()
        Dim file As System.IO.StreamWriter
        file = System.IO.File.CreateText(My.Resources._FRM_ScontiEPromozioni.logPointtxt)
        file.WriteLine(Me.Handle.ToString)
        file.Close()
    End Sub
    ''' <summary>
    ''' Fills LST_SceltaArticoli through CLS_Articoli with an empty filter string. This does not use
    ''' the three filter codes that AggiornaListaSceltaArticoli passes.
    ''' </summary>
    Private Sub RiempiListaArticoli()
        Dim CLS As New CLS_Articoli
        CLS.CaricaListaArticoli(LST_SceltaArticoli, Me, "")
        CLS = Nothing
    End Sub
    ''' <summary>
    ''' Resets the edit toolbar on every tab change. On the edit tab, the buttons come back only
    ''' after a tree node or an article row is picked again.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Dim ValoreScelto As Short = TabControl1.SelectedIndex

        ' Errors in the steps below are skipped. Err.Clear at the end leaves the shared Err object
        ' clean for the Err.Number tests in the other handlers.
        On Error Resume Next
        ToolBar1.Buttons.Item(0).Enabled = False
        ToolBar1.Buttons.Item(1).Enabled = False
        ToolBar1.Buttons.Item(2).Enabled = False

        ' The edit tab reloads the date tree and drops the detail rows of the previous selection,
        ' so it starts from the dates as stored.
        If TabControl1.SelectedIndex = 2 Then
            CaricaTreeview()
            LST_DettaglioArticoli.Items.Clear()
            Exit Sub
        End If

        'Gestione della From
        Select Case ValoreScelto
            ' Entering the promotion tab rebuilds LSW_Articoli from scratch: each checked chooser
            ' row contributes its SubItems 1 and 2 as a new row. Example: with rows 0 and 3
            ' checked out of five, LSW_Articoli ends with two rows in that order. Rows copied
            ' earlier whose box has since been unchecked disappear because of the Clear above.
            Case 1
                Dim i As Object
                Dim Elemento As ListViewItem
                Dim SottoElemento As ListViewItem.ListViewSubItem
                LSW_Articoli.Items.Clear()
                With LST_SceltaArticoli
                    For i = 0 To .Items.Count - 1
                        If .Items.Item(i).Checked = True Then
                            Elemento = LSW_Articoli.Items.Add(.Items.Item(i).SubItems(1).Text)
                            SottoElemento = Elemento.SubItems.Add(.Items.Item(i).SubItems(2).Text)
                        End If
                    Next
                End With
        End Select
        Err.Clear()
    End Sub
    ''' <summary>
    ''' Refills the chooser list from CLS_Sconti using the category, sub-category and position codes
    ''' as they stand, with empty codes passed as empty strings. Load, the three lookup buttons and
    ''' the three description boxes all end up here.
    ''' </summary>
    Public Sub AggiornaListaSceltaArticoli()
        If Trim(TXT_CodCategorie.Text) = "" And Trim(TXT_CodSottoCat.Text) = "" And Trim(TXT_CodRagStat.Text) = "" Then
        End If

        Dim CLS As New CLS_Sconti(True)
        CLS.RiempiListaSceltaArticoli(LST_SceltaArticoli, TXT_CodCategorie.Text, TXT_CodSottoCat.Text, TXT_CodRagStat.Text)
        CLS = Nothing
    End Sub

    ''' <summary>
    ''' Saves a new promotion. It needs at least one article in LSW_Articoli, passed validation and
    ''' a Yes answer. It then hands the filter codes, the date range and the price or discount texts
    ''' to CLS_Sconti. If the duplicate check returns True, nothing is inserted.
    ''' </summary>
    Private Sub CMD_Aggiorna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Aggiorna.Click
        If LSW_Articoli.Items.Count = 0 Then Exit Sub
        If Controllo() = False Then Exit Sub
        If MsgBox(My.Resources._FRM_ScontiEPromozioni.AggiornarelePromozioni, MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then Exit Sub

        Dim CLS As New CLS_Sconti(True)
        CLS.Cod_Categoria = TXT_CodCategorie.Text
        CLS.Cod_SottoCategoria = TXT_CodSottoCat.Text
        CLS.Cod_StatisticoArt = TXT_CodRagStat.Text
        ' Controllo has already accepted both texts as dates, so these conversions succeed.
        CLS.Dal = CDate(MSK_DataDa.Text)
        CLS.al = CDate(MSK_dataa.Text)

        'Controllo sull' esistenza  delle promozioni della
        'merce trasferita per evitare sovrapposizioni
        If CLS.Controllo_ArticoliDuplicati(MSK_DataDa.Text, MSK_dataa.Text, LSW_Articoli, "", False) = True Then
            ' Aborts before InserisciPromozione and releases the helper, so none of the listed
            ' articles is inserted when the check reports a collision. The empty code and False
            ' used here differ from the selected code and True passed in SalvaPromozione.
            MsgBox(My.Resources._FRM_ScontiEPromozioni.Attenzionealcuniarticolisonogiastatiinseritiprecedentemente, MsgBoxStyle.Critical, Titolo)
            CLS = Nothing
            Exit Sub
        End If


        ' The price and discount texts go as typed. The option handlers blank the fields of the
        ' mode not chosen, so those fields normally arrive empty.
        CLS.InserisciPromozione(LSW_Articoli, TXT_Sconto1.Text, TXT_Sconto2.Text, TXT_PrezzoFisso.Text)
        ' Relies on the shared Err object. On a pending error the message is shown and the inputs
        ' are kept, so the user can retry.
        If Err.Number <> 0 Then
            MsgBox(Err.Description & " " & Err.Source)
            CLS = Nothing
            Exit Sub
        End If
        CLS = Nothing
        ' Resets both lists and the filter, date and value fields, so the next promotion starts
        ' from an empty selection.
        LST_SceltaArticoli.Items.Clear()
        LSW_Articoli.Items.Clear()

        MSK_DataDa.Text = ""
        MSK_dataa.Text = ""
        TXT_Sconto1.Text = ""
        TXT_Sconto2.Text = ""
        TXT_PrezzoFisso.Text = ""
        ' Clearing a description box raises its TextChanged handler, which blanks the matching
        ' code and refills the chooser. For this reason the chooser is cleared once more as the
        ' very last step.
        TXT_Categorie.Text = ""
        TXT_CodCategorie.Text = ""
        TXT_CodRagStat.Text = ""
        TXT_RaggStatistico.Text = ""
        TXT_CodSottoCat.Text = ""
        TXT_CodSottoCat.Text = ""
        LST_SceltaArticoli.Items.Clear()
    End Sub
    ''' <summary>
    ''' Validates the new-promotion inputs in order and stops at the first failure, focusing the
    ''' offending control after the message. The order is start date, end date, start not after end,
    ''' then the field of the active mode. Returns True only when all checks pass. Example: equal
    ''' start and end pass, since only a strictly later start is rejected.
    ''' </summary>
    Private Function Controllo() As Boolean
        If IsDate(MSK_DataDa.Text) = False Then
            MsgBox(My.Resources._FRM_ScontiEPromozioni.AttenzioneinserireladatadiinizioPromozione, MsgBoxStyle.Critical, Titolo)
            MSK_DataDa.Focus()
            Controllo = False
            Exit Function
        End If
        If IsDate(MSK_dataa.Text) = False Then
            MsgBox(My.Resources._FRM_ScontiEPromozioni.AttenzioneinserireladatadifinePromozione, MsgBoxStyle.Critical, Titolo)
            MSK_dataa.Focus()
            Controllo = False
            Exit Function
        End If

        ' CDate parses with the current culture; the checks above let only dates through.
        If CDate(MSK_DataDa.Text) > CDate(MSK_dataa.Text) Then
            ' Selects the whole start text so the next typing replaces the wrong date.
            MsgBox(My.Resources._FRM_ScontiEPromozioni.AttenzioneladataInizioPromozioneEpiugrandediquelladiFinePromozione, MsgBoxStyle.Critical, Titolo)
            MSK_DataDa.Focus()
            MSK_DataDa.SelectionStart = 0
            MSK_DataDa.SelectionLength = Len(MSK_DataDa.Text)
            Controllo = False
            Exit Function
        End If


        ' The enabled frame tells which mode is active. Fixed-price mode needs a non-empty price.
        ' Discount mode accepts either discount alone, for example Sconto1 "10" with Sconto2
        ' empty.
        If Fra_PrezzoFisso.Enabled = True Then
            If TXT_PrezzoFisso.Text = "" Then
                MsgBox(My.Resources._FRM_ScontiEPromozioni.AttenzioneinserireilPrezzoFisso, MsgBoxStyle.Critical, Titolo)
                TXT_PrezzoFisso.Focus()
                Controllo = False
                Exit Function
            End If
        End If

        If Fra_Scnti.Enabled = True Then
            If TXT_Sconto1.Text = "" And TXT_Sconto2.Text = "" Then
                MsgBox(My.Resources._FRM_ScontiEPromozioni.AttenzioneInserireScontodaapplicare, MsgBoxStyle.Critical, Titolo)
                TXT_Sconto1.Focus()
                Controllo = False
                Exit Function
            End If
        End If

        Controllo = True
    End Function
    ''' <summary>
    ''' Unchecks every chooser row, so the next switch to the promotion tab copies nothing. An empty
    ''' list returns at once.
    ''' </summary>
    Private Sub DeselezionaTutto()
        Dim i As Integer

        If LST_SceltaArticoli.Items.Count = 0 Then Exit Sub

        For i = 0 To LST_SceltaArticoli.Items.Count - 1
            LST_SceltaArticoli.Items(i).Checked = False
        Next
    End Sub
    ''' <summary>
    ''' Deletes one article from the promotion shown in the edit fields, after a Yes answer. A
    ''' selected row in LST_DettaglioArticoli is required, because SelectedItems(0) is read
    ''' directly. Afterwards it refreshes the tree, clears the edit fields and disables the edit
    ''' toolbar.
    ''' </summary>
    Private Sub ElminaArticolo()
        If LST_DettaglioArticoli.Items.Count = 0 Then Exit Sub

        If MsgBox(My.Resources._FRM_ScontiEPromozioni.ConfermareEliminazioneArticolo, MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then Exit Sub
        Dim DataInizioP, DataFineP, DataInizio, DataFine As String
        DataInizioP = MSK_Inizio.Text
        DataFineP = MSK_Fine.Text

        ' A nine-character date text gets a leading zero to reach ten characters, the width the
        ' tree node texts are sliced to. Texts of any other length pass unchanged.
        If Len(DataInizioP) = 9 Then
            DataInizioP = "0" & DataInizioP
        End If

        If Len(DataFineP) = 9 Then
            DataFineP = "0" & DataFineP
        End If

        Dim CLS As New CLS_Sconti(True)
        ' The row's Text, its first column, identifies the article. The dates are the edit-field
        ' values that LST_DettaglioArticoli_Click copied from that row, possibly changed by the
        ' user.
        CLS.Elimina_Articolo(LST_DettaglioArticoli.SelectedItems(0).Text, DataInizioP, DataFineP)
        CLS = Nothing
        If Err.Number <> 0 Then
            MsgBox(Err.Description & " " & Err.Source)
            Exit Sub
        End If

        ' Reloads the tree so it reflects the stored data after the deletion.
        CaricaLista()
        CaricaTreeview()
        Pulisci_campiVariazione()
        ToolBar1.Buttons.Item(0).Enabled = False
        ToolBar1.Buttons.Item(1).Enabled = False
        ToolBar1.Buttons.Item(2).Enabled = False
    End Sub
    ''' <summary>
    ''' Checks every chooser row, so the next switch to the promotion tab copies them all into
    ''' LSW_Articoli.
    ''' </summary>
    Private Sub Selezionatutto()
        Dim i As Integer

        If LST_SceltaArticoli.Items.Count = 0 Then Exit Sub

        For i = 0 To LST_SceltaArticoli.Items.Count - 1
            LST_SceltaArticoli.Items(i).Checked = True
        Next
    End Sub
    ''' <summary>
    ''' Applies the edit-tab changes to the selected article. It validates, asks for confirmation,
    ''' checks the new range through the duplicate check, then calls Modifica_Articolo. An empty
    ''' detail list only disables buttons 0 and 2 and returns. A selected row is required, because
    ''' SelectedItems(0) is read directly.
    ''' </summary>
    Private Sub SalvaPromozione()
        If LST_DettaglioArticoli.Items.Count = 0 Then
            ToolBar1.Buttons.Item(0).Enabled = False
            ToolBar1.Buttons.Item(2).Enabled = False
            Exit Sub
        End If

        'Controllo sulla modifica della Promozione
        If ControlloVariazione() = False Then Exit Sub
        If MsgBox(My.Resources._FRM_ScontiEPromozioni.Eseguirelavariazionedegliarticoli, MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then
            Exit Sub
        End If

        ' The padded copies of the mask dates feed the duplicate check. Modifica_Articolo below
        ' receives the mask texts as typed.
        Dim DataInizioP, DataFineP, DataInizio, DataFine As String
        DataInizioP = MSK_Inizio.Text
        DataFineP = MSK_Fine.Text

        If Len(DataInizioP) = 9 Then
            DataInizioP = "0" & DataInizioP
        End If

        If Len(DataFineP) = 9 Then
            DataFineP = "0" & DataFineP
        End If

        Dim CLS As New CLS_Sconti(True)
        ''Se inserisco una Data Diversa dall' originale
        ''controllo che questa data non sia già stata
        ''inserita precedentemente per l' articolo interessato
        If CLS.Controllo_ArticoliDuplicati(DataInizioP, DataFineP, LST_DettaglioArticoli, LST_DettaglioArticoli.SelectedItems(0).Text, True) = True Then
            ' A True result blocks the change and releases the helper before any write.
            MsgBox(My.Resources._FRM_ScontiEPromozioni.Attenzionelarticolohagiaricevutounapromozione & vbLf & vbCr & My.Resources._FRM_ScontiEPromozioni.nellarcoditempochesiEinserito, MsgBoxStyle.Critical, Titolo)
            CLS = Nothing
            Exit Sub
        End If

        DataInizio = MSK_Inizio.Text
        DataFine = MSK_Fine.Text


        ' Dal and al receive the row's original start and end dates (SubItems 3 and 4), while the
        ' edited dates travel as parameters. The helper therefore gets both the old and the new
        ' range of the article.
        CLS.Dal = CDate(LST_DettaglioArticoli.SelectedItems(0).SubItems(3).Text)
        CLS.al = CDate(LST_DettaglioArticoli.SelectedItems(0).SubItems(4).Text)
        CLS.Modifica_Articolo(LST_DettaglioArticoli.SelectedItems(0).Text, DataInizio, DataFine, LST_DettaglioArticoli, TXT_VarSconto1.Text, TXT_VarSconto2.Text, TXT_VarFisso.Text)
        If Err.Number <> 0 Then
            MsgBox(Err.Description & " " & Err.Source)
            CLS = Nothing
            Exit Sub
        End If
        CLS = Nothing
        ' After a successful change the tree is reloaded, the toolbar disabled and the edit fields
        ' reset, so a further edit starts from a fresh selection.
        CaricaLista()
        CaricaTreeview()
        ToolBar1.Buttons.Item(0).Enabled = False
        ToolBar1.Buttons.Item(1).Enabled = False
        ToolBar1.Buttons.Item(2).Enabled = False
        Pulisci_campiVariazione()
    End Sub
    ''' <summary>
    ''' Validates the edit fields in the same order as Controllo, but tests the dates only for being
    ''' non-empty before comparing them with CDate. Frame2 enabled means fixed-price mode and
    ''' requires TXT_VarFisso. Frame1 enabled means discount mode and requires at least one of the
    ''' two discounts. Returns True only when all checks pass.
    ''' </summary>
    Private Function ControlloVariazione() As Boolean
        If MSK_Inizio.Text = "" Then
            MsgBox(My.Resources._FRM_ScontiEPromozioni.AttenzioneinserireladatadiinizioPromozione, MsgBoxStyle.Critical, Titolo)
            MSK_Inizio.Focus()
            ControlloVariazione = False
            Exit Function
        End If
        If MSK_Fine.Text = "" Then
            MsgBox(My.Resources._FRM_ScontiEPromozioni.AttenzioneinserireladatadifinePromozione, MsgBoxStyle.Critical, Titolo)
            MSK_Fine.Focus()
            ControlloVariazione = False
            Exit Function
        End If


        If CDate(MSK_Inizio.Text) > CDate(MSK_Fine.Text) Then
            MsgBox(My.Resources._FRM_ScontiEPromozioni.AttenzioneladataInizioPromozioneEpiugrandediquelladiFinePromozione, MsgBoxStyle.Critical, Titolo)
            MSK_Inizio.Focus()
            MSK_Inizio.SelectionStart = 0
            MSK_Inizio.SelectionLength = Len(MSK_Inizio.Text) + 2
            ControlloVariazione = False
            Exit Function
        End If

        If Frame2.Enabled = True Then
            If TXT_VarFisso.Text = "" Then
                MsgBox(My.Resources._FRM_ScontiEPromozioni.AttenzioneinserireilPrezzoFisso, MsgBoxStyle.Critical, Titolo)
                TXT_VarFisso.Focus()
                ControlloVariazione = False
                Exit Function
            End If
        End If

        If Frame1.Enabled = True Then
            If TXT_VarSconto1.Text = "" And TXT_VarSconto2.Text = "" Then
                MsgBox(My.Resources._FRM_ScontiEPromozioni.AttenzioneInserireScontodaapplicare, MsgBoxStyle.Critical, Titolo)
                TXT_VarSconto1.Focus()
                ControlloVariazione = False
                Exit Function
            End If
        End If

        ControlloVariazione = True
    End Function
    ''' <summary>
    ''' Deletes a whole promotion, identified by the dates read from the selected tree node, after a
    ''' Yes answer. Any runtime error jumps to the Errore label at the end, so a failure ends the
    ''' method without a message.
    ''' </summary>
    Private Sub EliminaPromozione()
        On Error GoTo Errore

        ' The root node and an empty node text carry no dates, so they only disable the delete
        ' button.
        If TreeView1.SelectedNode.Text = "" Or TreeView1.SelectedNode.Text = "Date delle Promozioni" Then
            ToolBar1.Buttons.Item(0).Enabled = False
            Exit Sub
        End If


        ' A node whose text is "a1" is handled the same way: the button is disabled and nothing is
        ' deleted.
        If TreeView1.SelectedNode.Text = "a1" Then
            ToolBar1.Buttons.Item(0).Enabled = False
            Exit Sub
        End If

        If MsgBox(My.Resources._FRM_ScontiEPromozioni.ProcedereconleliminazionedellaPromozione, MsgBoxStyle.YesNo + MsgBoxStyle.Information) = MsgBoxResult.No Then Exit Sub
        Dim DataInizio, DataFine As String
        Dim CLS As New CLS_Sconti(True)

        ' The slicing assumes this node text layout: characters 1 to 10 hold the start date,
        ' characters 11 to 14 are skipped, and characters 15 to 24 hold the end date. Example: a
        ' 24-character text yields two 10-character strings. A shorter text gives a shorter or
        ' empty end date, since Mid returns what remains.
        DataInizio = Mid(TreeView1.SelectedNode.Text, 1, 10)

        DataFine = Mid(TreeView1.SelectedNode.Text, 15, 10)

        CLS.Elimina_Promozione(DataInizio, DataFine)
        If Err.Number <> 0 Then
            MsgBox(Err.Description & " " & Err.Source)
            ToolBar1.Buttons.Item(0).Enabled = False
            CLS = Nothing
            Exit Sub
        End If
        CLS = Nothing
        ' On success the toolbar is disabled, the tree reloaded and the detail list emptied,
        ' because the shown rows belonged to the deleted promotion.
        ToolBar1.Buttons.Item(0).Enabled = False
        ToolBar1.Buttons.Item(1).Enabled = False
        ToolBar1.Buttons.Item(2).Enabled = False
        CaricaTreeview()
        LST_DettaglioArticoli.Items.Clear()

        Exit Sub
Errore:
    End Sub

    ''' <summary>
    ''' Empties the edit fields and leaves the edit frames in fixed-price layout, with Frame2
    ''' enabled and Frame1 disabled. The radio buttons Option1 and Option2 are left as they are.
    ''' </summary>
    Private Sub Pulisci_campiVariazione()
        Frame1.Enabled = False
        Frame2.Enabled = True
        MSK_Fine.Text = ""
        MSK_Inizio.Text = ""
        TXT_VarFisso.Text = ""
        TXT_VarSconto1.Text = ""
        TXT_VarSconto2.Text = ""
    End Sub


    ''' <summary>
    ''' Rebuilds TreeView1 through CLS_Sconti.CaricaLista_DatePromozioni and expands every node, so
    ''' the date ranges are visible without clicking. A pending Err is shown, but the tree is still
    ''' expanded.
    ''' </summary>
    Private Sub CaricaTreeview()
        Dim i As Integer

        Dim CLS As New CLS_Sconti(True)
        CLS.CaricaLista_DatePromozioni(TreeView1)
        CLS = Nothing

        If Err.Number <> 0 Then
            MsgBox(Err.Description & " " & Err.Source)
        End If

        TreeView1.ExpandAll()
    End Sub

    Private Sub LST_DettaglioArticoli_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LST_DettaglioArticoli.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Switches the new-promotion tab to fixed-price mode: enables the price box and disables and
    ''' blanks both discounts. Controllo reads this mode through Fra_PrezzoFisso.Enabled. The
    ''' handler does not test Checked, so it applies this layout each time the event fires.
    ''' </summary>
    Private Sub Opb_PrezzoFisso_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opb_PrezzoFisso.CheckedChanged
        Fra_PrezzoFisso.Enabled = True
        TXT_PrezzoFisso.Enabled = True
        TXT_PrezzoFisso.Focus()

        Fra_Scnti.Enabled = False
        TXT_Sconto1.Enabled = False
        TXT_Sconto2.Enabled = False
        TXT_Sconto1.Text = ""
        TXT_Sconto2.Text = ""
    End Sub

    ''' <summary>
    ''' Discount counterpart: enables both discount boxes and disables and blanks the price, so
    ''' Controllo's Fra_Scnti test applies. Like its twin, it applies the layout whenever the event
    ''' fires.
    ''' </summary>
    Private Sub Opb_Sconti_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Opb_Sconti.CheckedChanged
        Fra_Scnti.Enabled = True
        TXT_Sconto1.Enabled = True
        TXT_Sconto2.Enabled = True
        TXT_Sconto1.Focus()

        Fra_PrezzoFisso.Enabled = False
        TXT_PrezzoFisso.Enabled = False
        TXT_PrezzoFisso.Text = ""
    End Sub

    ''' <summary>
    ''' Edit-tab counterpart for discounts: Option1 enables Frame1 and blanks the fixed price.
    ''' ControlloVariazione reads these Enabled flags.
    ''' </summary>
    Private Sub Option1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option1.CheckedChanged
        Frame1.Enabled = True
        TXT_VarSconto1.Focus()

        Frame2.Enabled = False
        TXT_VarFisso.Text = ""
    End Sub

    ''' <summary>
    ''' Option2 enables Frame2 for a fixed price and blanks both discounts.
    ''' </summary>
    Private Sub Option2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Option2.CheckedChanged
        Frame2.Enabled = True
        TXT_VarFisso.Focus()

        Frame1.Enabled = False
        TXT_VarSconto1.Text = ""
        TXT_VarSconto2.Text = ""
    End Sub
    Private Sub CaricaLista()

    End Sub

    Private Sub TreeView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TreeView1.Click
    End Sub
    ''' <summary>
    ''' Opens the date picker modally and copies the chosen date into the start mask only on OK.
    ''' Cancel leaves the current text.
    ''' </summary>
    Private Sub CMD_DataDa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_DataDa.Click
        Dim frm As New frm_Data
        frm.ShowDialog()

        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            MSK_DataDa.Text = frm.in_DataSelezionata
        End If
    End Sub
    ''' <summary>
    ''' Same pattern for the end date of a new promotion.
    ''' </summary>
    Private Sub CMD_DataA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_DataA.Click
        Dim frm As New frm_Data
        frm.ShowDialog()

        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            MSK_dataa.Text = frm.in_DataSelezionata
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the start date on the edit tab.
    ''' </summary>
    Private Sub CMD_DataInizio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_DataInizio.Click
        Dim frm As New frm_Data
        frm.ShowDialog()

        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            MSK_Inizio.Text = frm.in_DataSelezionata
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for the end date on the edit tab.
    ''' </summary>
    Private Sub CMD_DataFine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_DataFine.Click
        Dim frm As New frm_Data
        frm.ShowDialog()

        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            MSK_Fine.Text = frm.in_DataSelezionata
        End If
    End Sub

    ''' <summary>
    ''' Fills the detail list with the articles of the promotion whose dates are sliced from the
    ''' node text, using the same 1-10 and 15-24 positions as EliminaPromozione. Toolbar button 0 is
    ''' enabled when Err reports nothing. Selecting the root node only clears the list.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        Dim DataInizio, DataFine As String
        If TreeView1.SelectedNode.Text = "Date delle Promozioni" Then
            LST_DettaglioArticoli.Items.Clear()
            Exit Sub
        End If

        DataInizio = Mid(TreeView1.SelectedNode.Text, 1, 10)
        DataFine = Mid(TreeView1.SelectedNode.Text, 15, 10)

        Dim CLS As New CLS_Sconti(True)
        CLS.Lista_articolidaDate(LST_DettaglioArticoli, DataInizio, DataFine)
        If Err.Number <> 0 Then
            CLS = Nothing
            Exit Sub
        End If
        CLS = Nothing
        ToolBar1.Buttons.Item(0).Enabled = True
    End Sub

    Private Sub TreeView1_ChangeUICues(ByVal sender As Object, ByVal e As System.Windows.Forms.UICuesEventArgs) Handles TreeView1.ChangeUICues
    End Sub

    ''' <summary>
    ''' Loads the clicked row into the edit fields and enables all three edit buttons. It reads the
    ''' dates from SubItems 3 and 4, the fixed price from 2, and the two discounts from 5 and 6. A
    ''' selected row is required, because SelectedItems(0) is read directly.
    ''' </summary>
    Private Sub LST_DettaglioArticoli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LST_DettaglioArticoli.Click
        If LST_DettaglioArticoli.Items.Count = 0 Then Exit Sub

        ToolBar1.Buttons.Item(0).Enabled = True
        ToolBar1.Buttons.Item(1).Enabled = True
        ToolBar1.Buttons.Item(2).Enabled = True

        Dim DataInizio, DataFine As String
        DataInizio = LST_DettaglioArticoli.SelectedItems(0).SubItems(3).Text
        DataFine = LST_DettaglioArticoli.SelectedItems(0).SubItems(4).Text

        MSK_Inizio.Text = DataInizio
        MSK_Fine.Text = DataFine

        ' A non-empty fixed-price column selects fixed-price mode, otherwise discount mode
        ' applies. Setting Checked raises the option handlers, which blank fields, so the values
        ' are written after the Checked assignments. Example: a row with price "12" checks
        ' Option2, enables Frame2 and puts "12" into TXT_VarFisso.
        If LST_DettaglioArticoli.SelectedItems(0).SubItems(2).Text <> "" Then
            Option2.Checked = True
            Option1.Checked = False
            Frame1.Enabled = False
            Frame2.Enabled = True
            TXT_VarFisso.Text = LST_DettaglioArticoli.SelectedItems(0).SubItems(2).Text
            TXT_VarSconto1.Text = ""
            TXT_VarSconto2.Text = ""
        Else
            Option2.Checked = False
            Option1.Checked = True
            Frame2.Enabled = False
            Frame1.Enabled = True
            TXT_VarSconto1.Text = LST_DettaglioArticoli.SelectedItems(0).SubItems(5).Text
            TXT_VarSconto2.Text = LST_DettaglioArticoli.SelectedItems(0).SubItems(6).Text
            TXT_VarFisso.Text = ""

        End If
    End Sub

    ''' <summary>
    ''' Opens the list form filled with categories and, on OK, copies the picked description and
    ''' code. The description is set first, so its TextChanged refill still runs with the old code.
    ''' The explicit AggiornaListaSceltaArticoli at the end refilters with the new code, and it also
    ''' runs after Cancel.
    ''' </summary>
    Private Sub Cmd_cercaXCategorie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_cercaXCategorie.Click
        Dim Frm As New FRM_Lista
        Dim CLS As New CLS_Categoriamerceologica

        CLS.CaricaListaCategoriaMerceologica(Frm.ListView1, Frm, "")

        Frm.ShowDialog()

        If Frm.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Categorie.Text = Frm.Descrizione_Selezionata
            TXT_CodCategorie.Text = Frm.Codice_Selezionato
        End If

        CLS = Nothing
        AggiornaListaSceltaArticoli()
    End Sub

    ''' <summary>
    ''' Sub-category lookup. Here the code is written before the description, so the TextChanged
    ''' refill already sees the new code, and the final call repeats it.
    ''' </summary>
    Private Sub Cmd_cercaXSottoCateg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_cercaXSottoCateg.Click
        Dim Frm As New FRM_Lista
        Dim CLS As New CLS_SottoCategoriaMerceologica(True)
        CLS.CaricaListaSottoCategoriaMerceologica(Frm.ListView1, Frm, "")
        Frm.ShowDialog()

        If Frm.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_CodSottoCat.Text = Frm.Codice_Selezionato
            TXT_SottoCategorie.Text = Frm.Descrizione_Selezionata
        End If

        CLS = Nothing
        AggiornaListaSceltaArticoli()
    End Sub

    ''' <summary>
    ''' Blanking a description also blanks its code, so deleting the text removes that filter. Any
    ''' change refills the chooser.
    ''' </summary>
    Private Sub TXT_Categorie_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Categorie.TextChanged
        If TXT_Categorie.Text = "" Then
            TXT_CodCategorie.Text = ""
        End If

        AggiornaListaSceltaArticoli()
    End Sub

    ''' <summary>
    ''' Same rule for the sub-category filter.
    ''' </summary>
    Private Sub TXT_SottoCategorie_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_SottoCategorie.TextChanged
        If TXT_SottoCategorie.Text = "" Then
            TXT_CodSottoCat.Text = ""
        End If

        AggiornaListaSceltaArticoli()
    End Sub

    ''' <summary>
    ''' Same rule for the position filter.
    ''' </summary>
    Private Sub TXT_RaggStatistico_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_RaggStatistico.TextChanged
        If TXT_RaggStatistico.Text = "" Then
            TXT_CodRagStat.Text = ""
        End If

        AggiornaListaSceltaArticoli()
    End Sub

    ''' <summary>
    ''' Position lookup filled by CLS_PosizioneMagazzino. The picked code becomes the third filter
    ''' passed to RiempiListaSceltaArticoli.
    ''' </summary>
    Private Sub Cmd_cercaXraggStat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmd_cercaXraggStat.Click
        Dim Frm As New FRM_Lista()
        Dim CLS As New CLS_PosizioneMagazzino(True)
        CLS.CaricaListaPosizioniMagazzino(Frm.ListView1, Frm, "")
        Frm.ShowDialog()

        If Frm.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_CodRagStat.Text = Frm.Codice_Selezionato
            TXT_RaggStatistico.Text = Frm.Descrizione_Selezionata
        End If

        CLS = Nothing
        AggiornaListaSceltaArticoli()
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub


    Private Sub MSK_DataDa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MSK_DataDa.TextChanged
    End Sub

    ''' <summary>
    ''' Warns on each change that leaves a non-empty, non-numeric value, using IsNumeric under the
    ''' current culture. Example: "abc" shows the message and refocuses the box, "" returns at once,
    ''' and "12" passes. The text itself is not reverted.
    ''' </summary>
    Private Sub TXT_PrezzoFisso_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_PrezzoFisso.TextChanged
        If TXT_PrezzoFisso.Text = "" Then Exit Sub

        If TXT_PrezzoFisso.Text <> "" And IsNumeric(TXT_PrezzoFisso.Text) = False Then
            MsgBox(My.Resources._FRM_ScontiEPromozioni.attenzioneinserirevalorenumericoperPrezzoFisso, MsgBoxStyle.Critical, "Sconti e Promozioni")
            TXT_PrezzoFisso.Focus()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Same numeric check for the first discount.
    ''' </summary>
    Private Sub TXT_Sconto1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Sconto1.TextChanged
        If TXT_Sconto1.Text = "" Then Exit Sub

        If TXT_Sconto1.Text <> "" And IsNumeric(TXT_Sconto1.Text) = False Then
            MsgBox(My.Resources._FRM_ScontiEPromozioni.attenzioneinserirevalorenumericoScontoUno, MsgBoxStyle.Critical, "Sconti e Promozioni")
            TXT_Sconto1.Focus()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Same numeric check for the second discount.
    ''' </summary>
    Private Sub TXT_Sconto2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Sconto2.TextChanged
        If TXT_Sconto2.Text = "" Then Exit Sub

        If TXT_Sconto2.Text <> "" And IsNumeric(TXT_Sconto2.Text) = False Then
            MsgBox(My.Resources._FRM_ScontiEPromozioni.attenzioneinserirevalorenumericoperScontoDue, MsgBoxStyle.Critical, "Sconti e Promozioni")
            TXT_Sconto2.Focus()
        Else
        End If
    End Sub

    ''' <summary>
    ''' Dispatches edit-tab toolbar clicks by Tag to delete a promotion, save the changes or delete
    ''' an article. A Tag matching none of the three does nothing.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Dim id As Object
        id = e.Button.Tag
        ' Dispatch compares Tag with the same resource strings that Traduci writes into the Tags.
        If id = My.Resources._FRM_ScontiEPromozioni.eliminapromozione Then
            EliminaPromozione()
        ElseIf id = My.Resources._FRM_ScontiEPromozioni.SalvaPromozione Then
            SalvaPromozione()
        ElseIf id = My.Resources._FRM_ScontiEPromozioni.eliminaarticolo Then
            ElminaArticolo()
        End If
    End Sub

    ''' <summary>
    ''' Select-all and deselect-all for the chooser list, matched by Tag the same way.
    ''' </summary>
    Private Sub ToolBar2_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar2.ButtonClick
        Dim id As Object
        id = e.Button.Tag
        If id = My.Resources._FRM_ScontiEPromozioni.seleziona Then
            Selezionatutto()
        ElseIf id = My.Resources._FRM_ScontiEPromozioni.deseleziona Then
            DeselezionaTutto()
        End If
    End Sub
    ''' <summary>
    ''' Rewrites captions, column headers and fonts from the form's resources for the current UI
    ''' culture. It also rewrites the toolbar button Tags that the two ButtonClick handlers compare
    ''' against. Each font is rebuilt from the family name stored in the resources: 8 points
    ''' regular, or 8.25 points bold for the three lookup buttons.
    ''' </summary>
    Private Sub Traduci()
        TabPage1.Text = My.Resources._FRM_ScontiEPromozioni.SceltaArticoli
        ToolBarButton4.Tag = My.Resources._FRM_ScontiEPromozioni.seleziona
        ToolBarButton4.Text = My.Resources._FRM_ScontiEPromozioni.SelezionaTutto
        ToolBarButton5.Tag = My.Resources._FRM_ScontiEPromozioni.deseleziona
        ToolBarButton5.Text = My.Resources._FRM_ScontiEPromozioni.DeselezionaTutto
        ColumnHeader9.Text = My.Resources._FRM_ScontiEPromozioni.Codice
        ColumnHeader10.Text = My.Resources._FRM_ScontiEPromozioni.Articolo
        ColumnHeader12.Text = My.Resources._FRM_ScontiEPromozioni.Categoria
        ColumnHeader13.Text = My.Resources._FRM_ScontiEPromozioni.SottoCategoria
        ColumnHeader14.Text = My.Resources._FRM_ScontiEPromozioni.PosizioneMagazzino
        TXT_RaggStatistico.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TXT_SottoCategorie.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TXT_Categorie.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Cmd_cercaXraggStat.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Cmd_cercaXraggStat.Text = My.Resources._FRM_ScontiEPromozioni.PointPointPoint
        Cmd_cercaXSottoCateg.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Cmd_cercaXSottoCateg.Text = My.Resources._FRM_ScontiEPromozioni.PointPointPoint
        Cmd_cercaXCategorie.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8.25, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Cmd_cercaXCategorie.Text = My.Resources._FRM_ScontiEPromozioni.PointPointPoint
        TXT_CodRagStat.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TXT_CodSottoCat.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TXT_CodCategorie.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label1.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label1.Text = My.Resources._FRM_ScontiEPromozioni.PosizioneMagazzino
        LBL_SottoCategorie.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        LBL_SottoCategorie.Text = My.Resources._FRM_ScontiEPromozioni.SottoCategorie
        LBL_Categorie.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        LBL_Categorie.Text = My.Resources._FRM_ScontiEPromozioni.Categorie

        TabPage2.Text = My.Resources._FRM_ScontiEPromozioni.impostazionePromozione
        GroupBox2.Text = My.Resources._FRM_ScontiEPromozioni.IntervalloPromozione
        CMD_DataDa.Text = My.Resources._FRM_ScontiEPromozioni.PointPointPoint
        LBL_DataInizio.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        LBL_DataInizio.Text = My.Resources._FRM_ScontiEPromozioni.DataInizio
        CMD_DataA.Text = My.Resources._FRM_ScontiEPromozioni.PointPointPoint
        LBL_DataFine.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        LBL_DataFine.Text = My.Resources._FRM_ScontiEPromozioni.DataFine
        ColumnHeader1.Text = My.Resources._FRM_ScontiEPromozioni.Codice
        ColumnHeader7.Text = My.Resources._FRM_ScontiEPromozioni.Articolo
        CMD_Aggiorna.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        CMD_Aggiorna.Text = My.Resources._FRM_ScontiEPromozioni.SalvaPromozione
        Opb_PrezzoFisso.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Opb_PrezzoFisso.Text = My.Resources._FRM_ScontiEPromozioni.PrezzoFisso
        Opb_Sconti.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Opb_Sconti.Text = My.Resources._FRM_ScontiEPromozioni.Sconti
        Fra_PrezzoFisso.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TXT_PrezzoFisso.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        LBL_PrezzoFisso.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        LBL_PrezzoFisso.Text = My.Resources._FRM_ScontiEPromozioni.PrezzoFisso
        Fra_Scnti.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TXT_Sconto2.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TXT_Sconto1.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label2.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label2.Text = My.Resources._FRM_ScontiEPromozioni.ScontoDue
        LBL_Sconto1.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        LBL_Sconto1.Text = My.Resources._FRM_ScontiEPromozioni.ScontoUno
        TabPage3.Text = My.Resources._FRM_ScontiEPromozioni.ModificaPromozione
        ToolBarButton1.Tag = My.Resources._FRM_ScontiEPromozioni.eliminapromozione
        ToolBarButton1.Text = My.Resources._FRM_ScontiEPromozioni.eliminapromozione
        ToolBarButton2.Tag = My.Resources._FRM_ScontiEPromozioni.SalvaPromozione
        ToolBarButton2.Text = My.Resources._FRM_ScontiEPromozioni.SalvaPromozione
        ToolBarButton3.Tag = My.Resources._FRM_ScontiEPromozioni.eliminaarticolo
        ToolBarButton3.Text = My.Resources._FRM_ScontiEPromozioni.eliminaarticolo
        GroupBox1.Text = My.Resources._FRM_ScontiEPromozioni.IntervalloPromozione
        Label6.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label6.Text = My.Resources._FRM_ScontiEPromozioni.DataFine
        CMD_DataFine.Text = My.Resources._FRM_ScontiEPromozioni.PointPointPoint
        CMD_DataInizio.Text = My.Resources._FRM_ScontiEPromozioni.PointPointPoint
        Label7.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label7.Text = My.Resources._FRM_ScontiEPromozioni.DataInizio
        Codice.Text = My.Resources._FRM_ScontiEPromozioni.Descrizione
        ColumnHeader8.Text = My.Resources._FRM_ScontiEPromozioni.Articolo
        ColumnHeader2.Text = My.Resources._FRM_ScontiEPromozioni.PrezzoFisso
        ColumnHeader3.Text = My.Resources._FRM_ScontiEPromozioni.Dal
        ColumnHeader4.Text = My.Resources._FRM_ScontiEPromozioni.Al
        ColumnHeader5.Text = My.Resources._FRM_ScontiEPromozioni.ScontoUno
        ColumnHeader6.Text = My.Resources._FRM_ScontiEPromozioni.ScontoDue
        Frame1.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TXT_VarSconto1.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TXT_VarSconto2.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label4.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label4.Text = My.Resources._FRM_ScontiEPromozioni.ScontoUno
        Label3.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label3.Text = My.Resources._FRM_ScontiEPromozioni.ScontoDue
        Frame2.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TXT_VarFisso.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label5.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label5.Text = My.Resources._FRM_ScontiEPromozioni.PrezzoFisso
        Option1.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Option1.Text = My.Resources._FRM_ScontiEPromozioni.Sconti
        Option2.Font = New Font(My.Resources._FRM_ScontiEPromozioni.Arial, 8, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Option2.Text = My.Resources._FRM_ScontiEPromozioni.PrezzoFisso
        Text = My.Resources._FRM_ScontiEPromozioni.ScontiEPromozioni
    End Sub
End Class
