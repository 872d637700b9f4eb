''' <summary>
''' Lets the user pick a summary report from CBB_Stampe, set customer, supplier, article and date
''' filters through pick-list dialogs, and then produce it. The toolbar's print button dispatches on
''' the combo text to one routine per report. Each routine either builds a filter string and passes
''' it to StampaAccess, which drives Access to export a report as PDF and open it, or fills a
''' FRM_Lista list view and shows it in FRM_StampaListView or as a line chart. The report names are
''' matched against the same resource strings that Traduci loads into the combo, so a new report
''' needs entries in Traduci, Stampa and CBB_Stampe_SelectedIndexChanged. The hidden code boxes hold
''' the selected codes, and emptying a description box clears its code, so Val then turns that
''' filter into 0.
''' </summary>
Public Class FRM_Stampe

    ''' <summary>
    ''' Dispatches on the button Tag rather than its caption, so Traduci can relabel the buttons
    ''' without breaking this; a Tag matching neither value does nothing.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Select Case e.Button.Tag
            Case Is = "Stampa"
                Stampa()

            Case Is = "Esc"
                Me.Close()

        End Select
    End Sub
    ''' <summary>
    ''' Compares the combo text with localized resource strings, so matching works in whatever UI
    ''' culture Load selected; text matching no case falls through with no action.
    ''' </summary>
    Private Sub Stampa()
        Select Case CBB_Stampe.Text
            Case My.Resources._FRM_Stampe.RiepilogoVenditaProdottiStampe
                VisualizzaRiepilogoProdottiStampe()
            Case My.Resources._FRM_Stampe.RiepilogoVenditaProdottiVenditaDiretta
                VisualizzaRiepilogoProdottiVenditaDiretta()
            Case My.Resources._FRM_Stampe.RiepilogoForniture
                VisualizzaRiepilogoForniture()
            Case My.Resources._FRM_Stampe.RiepilogoOrdiniAnagrafiche
                RiepilogoOrdiniAnagrafiche()
            Case My.Resources._FRM_Stampe.RiepilogoGiornaliero
            Case My.Resources._FRM_Stampe.RiepilogoGiornalieroCrediti
                ' An empty filter string means OpenReport gets no where condition, so the credits
                ' report covers all its rows.
                StampaAccess("GiornalieroCrediti.PDF", "", "RPT_credit")
        End Select
    End Sub

    ''' <summary>
    ''' Opens Magazzino.accdb from the startup folder, exports the named report as a PDF to the root
    ''' of the drive, then opens that file.
    ''' </summary>
    Private Sub StampaAccess(ByVal NomeFileDisco As String, ByVal strsql As String, ByVal NomeReportAcc As String)
        'Create a combined path/filename variable. '
        Dim fil_name As String

        ' Removes a PDF left by an earlier run from the drive root, so the wait loop below
        ' succeeds only once this run has written the file.
        If My.Computer.FileSystem.FileExists("\" & NomeFileDisco) Then
            My.Computer.FileSystem.DeleteFile("\" & NomeFileDisco)
        End If
        ' The database must sit beside the executable; PassDb is passed as the database password
        ' to OpenCurrentDatabase.
        fil_name = Application.StartupPath & "\Magazzino.accdb"
        'Define accXapp, a variable of data type Access.Application.
        Dim accXApp As New Access.Application
        Dim db_name As String
        Dim NomeOrdine As String
        db_name = NomeReportAcc ' stampa da fare
        Dim strTemp As String
        strTemp = fil_name
        NomeOrdine = strTemp
        With accXApp
            Try
            .OpenCurrentDatabase(NomeOrdine, , PassDb)
            .DoCmd.Minimize()
            .Visible = False
            Dim numero As Integer = 1
            Dim sqltesta As String = strsql
                ' Opens the report hidden in preview with strsql as its where condition, before
                ' OutputTo exports the report under the same name to the PDF path.
                .DoCmd.OpenReport("" & db_name & "", Access.AcView.acViewPreview, "", "", Access.AcWindowMode.acHidden, "" & sqltesta & "")
                .DoCmd.OutputTo(Access.AcOutputObjectType.acOutputReport, NomeReportAcc, "PDFFormat(*.pdf)", "\" & NomeFileDisco)
            Catch ex As Exception
                ' Any failure while opening or exporting is only shown; control still reaches
                ' Finally and then the wait loop, which reports the missing file.
                MsgBox(ex.ToString)
            Finally
                ' Quitting in Finally closes the Access instance even when opening or exporting
                ' threw; acQuitSaveAll saves changed objects without prompting.
                .Quit(Access.AcQuitOption.acQuitSaveAll)
                'Release the object variable. '
                accXApp = Nothing
            End Try
        End With
        Dim iii As Integer
        ' Polls for the PDF: each pass yields to the UI, and after three 500 ms sleeps the fourth
        ' check (iii reaching 4) gives up with a message, roughly 1.5 s in all.
        While Not System.IO.File.Exists("\" & NomeFileDisco)
            Application.DoEvents()
            iii = iii + 1
            If iii = 4 Then
                MsgBox(My.Resources._FRM_Codicebarre.Reportnoncreato)
                Exit Sub
            End If
            System.Threading.Thread.Sleep(500)
        End While
        Try
            ' Starting the PDF path hands it to the shell's default handler for .pdf; a failure,
            ' such as no associated viewer, is shown as a message.
            Process.Start("\" & NomeFileDisco)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' With CHK_Grafico ticked, the filter SQL from CLS_Stampe goes to the Access report; otherwise
    ''' the same filters fill a list that is shown in the print form.
    ''' </summary>
    Private Sub RiepilogoOrdiniAnagrafiche()
        Dim cstApp As New CLS_Stampe
        Dim FRM_Lista1 As New FRM_Lista
        Dim FRM_Stampa1 As New FRM_StampaListView
        FRM_Stampa1.Titolo = Me.Text
        If CHK_Grafico.Checked = True Then
            ' Val turns an empty or non-numeric code box into 0, while the dates are passed on as
            ' typed text.
            strsql = cstApp.SQLCaricaListaRiepilogoOrdiniAnagrafiche(Val(TXT_Codfornitore.Text), TXT_InizioData.Text, TXT_FIneData.Text, Val(txt_codarticolo.Text))
            StampaAccess("RiepilogoOrdiniAnagrafiche.PDF", strsql, "RPT_RiepilogoOrdiniAnagrafiche")

        Else
            cstApp.CaricaListaRiepilogoOrdiniAnagrafiche(FRM_Lista1.ListView1, FRM_Lista1, Val(txt_codfornitore.Text), TXT_InizioData.Text, TXT_FIneData.Text, Val(txt_codarticolo.Text))
            cstApp.ChiudiConnessione()
            cstApp = Nothing
            'selezione è oggetto di frm_lista
            FRM_Stampa1.Listview1 = FRM_Lista1.ListView1
            FRM_Stampa1.ShowDialog()

        End If
    End Sub

    ''' <summary>
    ''' A fresh CLS_RiepilogoStampe is built per call, and the movement checkboxes only ever set
    ''' flags to True, so an unticked box leaves that flag at its initial value.
    ''' </summary>
    Private Sub VisualizzaRiepilogoProdottiVenditaDiretta()
        Dim cstApp As New CLS_RiepilogoStampe(True)
        Dim sqlDiretta As String
            Dim FRM_Lista1 As New FRM_Lista
            Dim FRM_Stampa1 As New FRM_StampaListView
            FRM_Stampa1.Titolo = Me.Text
            With cstApp
                If CHK_Prova.Checked = True Then
                    .Prova = True
                End If
                If CHK_ProvaResa.Checked = True Then
                    .ProvaResa = True
                End If
                If CHK_ProvaVenduta.Checked = True Then
                    .ProvaVenduta = True
                End If
                If CHK_Reso.Checked = True Then
                    .Reso = True
                End If
                If CHK_ResoCompensato.Checked = True Then
                    .ResoCompensato = True
                End If
                If CHK_Scarico.Checked = True Then
                    .Scarico = True
                End If
            End With
        ' With CHK_Grafico ticked, the Access PDF is produced first, and then the list is still
        ' loaded and shown as a line chart below; unticked, only the list print form appears.
        If CHK_Grafico.Checked = True Then
            sqlDiretta = cstApp.SQLCaricaListaArticoliVendutiAVenditaDiretta(Val(txt_codcliente.Text), TXT_InizioData.Text, TXT_FIneData.Text, CBB_Data.Text, Val(TXT_CodArticolo.Text))
            StampaAccess("ArticoliVendutiAVenditaDiretta.PDF", sqlDiretta, "RPT_ArticoliVendutiAVenditaDiretta")
        End If
            cstApp.CaricaListaArticoliVendutiAVenditaDiretta(FRM_Lista1.ListView1, FRM_Lista1, Val(txt_codcliente.Text), TXT_InizioData.Text, TXT_FIneData.Text, CBB_Data.Text, Val(TXT_CodArticolo.Text))
            cstApp.ChiudiConnessione()
            cstApp = Nothing
            If CHK_Grafico.Checked = True Then
                Dim CLS_ChartLinee1 As New FRM_ChartLinee

                Dim j As ListView
                'selezione è oggetto di frm_lista
                j = FRM_Lista1.ListView1
                Dim i As Integer
                For i = 0 To CLS_ChartLinee1.Sales.Length - 1
                    CLS_ChartLinee1.Months(i) = ""
                    CLS_ChartLinee1.Sales(i) = 0
                Next
                ' ReDim without Preserve allocates fresh arrays of Count + 1 slots; with 3 rows,
                ' indices 0 to 3 exist and slot 3 keeps its default value.
                ReDim CLS_ChartLinee1.Months(j.Items.Count)
                ReDim CLS_ChartLinee1.Sales(j.Items.Count)
                For i = 0 To j.Items.Count - 1

                    ' Month label comes from sub-item 1 and amount from sub-item 2; each sits in
                    ' its own Try, so a row with a missing column or non-integer text leaves that
                    ' slot at its default and the loop goes on.
                    Try
                        CLS_ChartLinee1.Months(i) = j.Items(i).SubItems(1).Text
                    Catch ex As Exception

                    End Try

                    Try

                        CLS_ChartLinee1.Sales(i) = CInt(j.Items(i).SubItems(2).Text)
                    Catch ex As Exception

                    End Try
                Next i
                j = Nothing
                CLS_ChartLinee1.ShowDialog()
            Else
                FRM_Stampa1.Listview1 = FRM_Lista1.ListView1
                Try
                    FRM_Stampa1.ShowDialog()
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If

    End Sub

    ''' <summary>
    ''' In the Access branch only an article filter is sent to the report; the list branch passes
    ''' supplier, dates and article to CaricaListaRiepilogoForniture.
    ''' </summary>
    Private Sub VisualizzaRiepilogoForniture()
        Dim cstApp As New CLS_RiepilogoStampe(True)
        Dim FRM_Lista1 As New FRM_Lista
        Dim FRM_Stampa1 As New FRM_StampaListView
        FRM_Stampa1.Titolo = Me.Text
        Dim sqlsemplice As String
        Dim sqlForniture As String
        If CHK_Grafico.Checked = True Then
            sqlForniture = cstApp.SQLcaricaListaRiepilogoForniture(Val(txt_codfornitore.Text), TXT_InizioData.Text, TXT_FIneData.Text, Val(txt_codarticolo.Text))
            ' With article code 12 the filter is "   RiepilogoForniture.CodArticolo=12"; with 0 or
            ' blank, sqlsemplice stays Nothing, which the concatenation in StampaAccess turns into
            ' an empty where condition.
            If Val(txt_codarticolo.Text) <> 0 Then
                sqlsemplice = "   RiepilogoForniture.CodArticolo=" & Val(txt_codarticolo.Text)
            End If

            StampaAccess("RiepilogoForniture.PDF", sqlsemplice, "RPT_RiepilogoForniture")
        Else

            cstApp.CaricaListaRiepilogoForniture(FRM_Lista1.ListView1, FRM_Lista1, Val(txt_codfornitore.Text), TXT_InizioData.Text, TXT_FIneData.Text, Val(txt_codarticolo.Text))
            FRM_Stampa1.Listview1 = FRM_Lista1.ListView1
            Try
                FRM_Stampa1.ShowDialog()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' The connection is closed only after the print dialog returns, and only in this list
            ' branch.
            cstApp.ChiudiConnessione()
            cstApp = Nothing
        End If


    End Sub

    ''' <summary>
    ''' Same two branches as the other summaries; the document type chosen in TXT_TipoStampa and the
    ''' grouping in CBB_Data are passed to both the SQL builder and the list loader.
    ''' </summary>
    Private Sub VisualizzaRiepilogoProdottiStampe()
        Dim cstApp As New CLS_RiepilogoStampe(True)
        Dim FRM_Lista1 As New FRM_Lista
        If CHK_Grafico.Checked = True Then
            Dim sql As String
            sql = cstApp.SQLCaricaListaArticoliVenduti(TXT_TipoStampa.Text, Val(txt_codcliente.Text), TXT_InizioData.Text, TXT_FIneData.Text, CBB_Data.Text, Val(TXT_CodArticolo.Text))
            StampaAccess("ListaArticoliVenduti.PDF", sql, "RPT_ListaArticoliVenduti")
        Else
            Dim FRM_Stampa1 As New FRM_StampaListView
            FRM_Stampa1.Titolo = Me.Text
            FRM_Stampa1.Listview1 = FRM_Lista1.ListView1


            cstApp.CaricaListaArticoliVenduti(FRM_Lista1.ListView1, FRM_Lista1, TXT_TipoStampa.Text, Val(txt_codcliente.Text), TXT_InizioData.Text, TXT_FIneData.Text, CBB_Data.Text, Val(TXT_CodArticolo.Text))
            'selezione è oggetto di frm_lista
            cstApp.ChiudiConnessione()
            cstApp = Nothing
            FRM_Stampa1.ShowDialog()
        End If

    End Sub
    ''' <summary>
    ''' Loads the customer's orders with no dates and article 0, and shows them directly in
    ''' FRM_Lista instead of the print form.
    ''' </summary>
    Private Sub VisualizzaRiepilogoAnagrafiche()
        Dim cstApp As New CLS_Anagrafiche
        Dim FRM_Lista1 As New FRM_Lista

        cstApp.CaricaListaRiepilogoOrdiniAnagrafiche(FRM_Lista1.ListView1, FRM_Lista1, Val(TXT_CodCLiente.Text), "", "", 0)
        'selezione è oggetto di frm_lista
        FRM_Lista1.ShowDialog()
        cstApp.ChiudiCOnnessione()
        cstApp = Nothing
    End Sub

    ''' <summary>
    ''' Lists registry entries with all eight flags False and, on OK, copies the selected code and
    ''' description into the customer boxes.
    ''' </summary>
    Private Sub CMD_Cliente_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Cliente.Click
        Dim cstApp As New CLS_Anagrafiche
        Dim FRM_Lista1 As New FRM_Lista
        cstApp.CaricaListaAnagrafiche(FRM_Lista1.ListView1, FRM_Lista1, False, False, False, False, False, False, False, False)
        FRM_Lista1.ShowDialog()
        If FRM_Lista1.DialogResult = Windows.Forms.DialogResult.OK Then
            ' The code is written before the description; if the selected description is empty and
            ' replaces non-empty text, TXT_Cliente_TextChanged clears the code again, while the
            ' supplier and article pickers write the description first.
            TXT_codcliente.Text = FRM_Lista1.Codice_Selezionato
            TXT_Cliente.Text = FRM_Lista1.Descrizione_Selezionata
        End If
        cstApp.ChiudiCOnnessione()
        cstApp = Nothing
    End Sub

    ''' <summary>
    ''' Handles this form's Load; for any culture other than it-IT it sets the thread UI culture so
    ''' resource lookups return translated strings, then relabels the controls through Traduci.
    ''' </summary>
    Private Sub FRM_Principale_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If nameCult <> "it-IT" Then
            Dim ci As New System.Globalization.CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New _
             System.Globalization.CultureInfo(nameCult)
            Me.Traduci()
        End If
    End Sub

    ''' <summary>
    ''' Writes this window's handle as text to the file named by the logPointtxt resource;
    ''' CreateText replaces any earlier content, and a relative name resolves against the current
    ''' directory.
    ''' </summary>
    Private Sub ScriviHandle()
        Dim sw As System.IO.StreamWriter ' velocità
        'Apri file
        sw = System.IO.File.CreateText(My.Resources._FRM_Stampe.logPointtxt)
        'scrivi formhanlde
        sw.WriteLine(Me.Handle.ToString)
        'Chiuidi file
        sw.Close()
    End Sub

    ''' <summary>
    ''' Erasing the name also erases its code, so a stale code cannot stay behind as a filter; the
    ''' same rule holds for the supplier and article boxes below.
    ''' </summary>
    Private Sub TXT_Cliente_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Cliente.TextChanged
        If TXT_Cliente.Text = "" Then
            TXT_codcliente.Text = ""
        End If
    End Sub

    Private Sub TXT_Fornitore_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Fornitore.TextChanged
        If TXT_Fornitore.Text = "" Then
            TXT_Codfornitore.Text = ""
        End If
    End Sub

    Private Sub TXT_Articolo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Articolo.TextChanged
        If TXT_Articolo.Text = "" Then
            TXT_codarticolo.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Only an OK result updates the date box; cancelling keeps the previous text, which is passed
    ''' on to the loaders unparsed.
    ''' </summary>
    Private Sub CMD_InizioData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_InizioData.Click
        Dim frmData As New frm_Data
        frmData.ShowDialog()
        If frmData.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_InizioData.Text = frmData.in_DataSelezionata
        End If
    End Sub

    Private Sub CMD_FineData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_FineData.Click
        Dim frmData As New frm_Data
        frmData.ShowDialog()
        If frmData.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_FIneData.Text = frmData.in_DataSelezionata
        End If
    End Sub

    ''' <summary>
    ''' The connection can be closed before reading the selection, because the code and description
    ''' come from the list form's properties.
    ''' </summary>
    Private Sub CMD_ListaFornitori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaFornitori.Click
        Dim cstApp As New CLS_Anagrafiche
        Dim frmLista As New FRM_Lista
        cstApp.CaricaListaAnagrafiche(frmLista.ListView1, frmLista, True, False, False, False, False, False, False, False)
        frmLista.ShowDialog()
        cstApp.ChiudiCOnnessione()
        cstApp = Nothing
        If frmLista.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Fornitore.Text = frmLista.Descrizione_Selezionata
            TXT_CodFornitore.Text = frmLista.Codice_Selezionato
        End If
    End Sub

    Private Sub CMD_ListaArticoli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaArticoli.Click
        Dim cstApp As New CLS_Articoli
        Dim frmLista As New FRM_Lista
        cstApp.CaricaListaArticoli(frmLista.ListView1, frmLista, "")
        frmLista.ShowDialog()

        If frmLista.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Articolo.Text = frmLista.Descrizione_Selezionata
            TXT_CodArticolo.Text = frmLista.Codice_Selezionato
        End If

        cstApp = Nothing
    End Sub

    ''' <summary>
    ''' Each case sets only some controls, so the enabled state also depends on the previous
    ''' selection; Case Else re-enables every control the other cases disable.
    ''' </summary>
    Private Sub CBB_Stampe_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBB_Stampe.SelectedIndexChanged
        Select Case CBB_Stampe.Text
            Case My.Resources._FRM_Stampe.RiepilogoVenditaProdottiStampe
                CBB_Data.Enabled = True
                TXT_Fornitore.Enabled = False

                CMD_ListaFornitori.Enabled = False
                ' Clearing the supplier name already clears its code through
                ' TXT_Fornitore_TextChanged; the next line makes sure of it directly.
                TXT_Fornitore.Text = ""
                TXT_CodFornitore.Text = ""
                GPB_Movimento.Enabled = False

                CHK_Grafico.Enabled = True
            Case My.Resources._FRM_Stampe.RiepilogoForniture
                GPB_Movimento.Enabled = False 'senza movimento
                TXT_Fornitore.Enabled = True
                CMD_ListaFornitori.Enabled = True
                CMD_Cliente.Enabled = False
                TXT_Cliente.Enabled = False
                TXT_TipoStampa.Enabled = False
                CHK_Grafico.Enabled = True
            Case My.Resources._FRM_Stampe.RiepilogoOrdiniAnagrafiche
                TXT_Fornitore.Enabled = False
                CMD_ListaFornitori.Enabled = False
                GPB_Movimento.Enabled = False
                ' Disabling CHK_Grafico keeps its Checked state, and RiepilogoOrdiniAnagrafiche
                ' reads Checked, so a tick left from another report still selects the Access
                ' branch.
                CHK_Grafico.Enabled = False
            Case Else
                CBB_Data.Enabled = True
                CMD_Cliente.Enabled = True
                TXT_Cliente.Enabled = True
                TXT_Fornitore.Enabled = True

                CMD_ListaFornitori.Enabled = True
                TXT_TipoStampa.Enabled = True

                GPB_Movimento.Enabled = True
                CHK_Grafico.Enabled = True
        End Select

    End Sub
    ''' <summary>
    ''' Reapplies every caption, help string and combo list from the resources of the current UI
    ''' culture; Load calls it after switching culture.
    ''' </summary>
    Private Sub Traduci()
        Me.HelpProvider1.SetHelpString(Me.TXT_Cliente, My.Resources._FRM_Stampe.Immettereilclientepervisualizzateidocumentirelativi)
        Me.HelpProvider1.SetHelpString(Me.TXT_Fornitore, My.Resources._FRM_Stampe.Immettereilclientepervisualizzateidocumentirelativi)
        Me.HelpProvider1.SetHelpString(Me.TXT_Articolo, My.Resources._FRM_Stampe.Immettereilclientepervisualizzateidocumentirelativi)
        Me.HelpProvider1.SetHelpString(Me.TXT_FIneData, My.Resources._FRM_Stampe.Dataincuiconcluderelaricercaseomessoriporteraladatadellultimodocum)
        Me.HelpProvider1.SetHelpString(Me.TXT_InizioData, My.Resources._FRM_Stampe.Dataincuicominciarelaricercaseomessapartedalladatadelprimodocumento)
        Me.ToolBarButton1.Text = My.Resources._FRM_Stampe.Stampa
        Me.ToolBarButton2.Text = My.Resources._FRM_Stampe.Esc
        Me.StatusBar1.Text = My.Resources._FRM_Stampe.StatusBarUno
        Me.Label3.Text = My.Resources._FRM_Stampe.Cliente
        Me.CMD_Cliente.Text = My.Resources._FRM_Stampe.PointPointPoint
        Me.HelpProvider1.SetHelpString(Me.CBB_Stampe, My.Resources._FRM_Stampe.visualizzalalistadistampedisponibili)
        ' The report names reloaded here are the strings Stampa and
        ' CBB_Stampe_SelectedIndexChanged compare against, so the lists must stay in step with
        ' those Select Case blocks.
        Me.CBB_Stampe.Items.Clear()
        Me.CBB_Stampe.Items.AddRange(New Object() {My.Resources._FRM_Stampe.RiepilogoOrdiniAnagrafiche, My.Resources._FRM_Stampe.RiepilogoForniture, My.Resources._FRM_Stampe.RiepilogoVenditaProdottiStampe, My.Resources._FRM_Stampe.RiepilogoVenditaProdottiVenditaDiretta, My.Resources._FRM_Stampe.RiepilogoGiornaliero, My.Resources._FRM_Stampe.RiepilogoGiornalieroCrediti})
        Me.Label1.Text = My.Resources._FRM_Stampe.Fornitore
        Me.CMD_ListaFornitori.Text = My.Resources._FRM_Stampe.PointPointPoint
        Me.Label2.Text = My.Resources._FRM_Stampe.Articolo
        Me.CMD_ListaArticoli.Text = My.Resources._FRM_Stampe.PointPointPoint
        Me.GroupBox1.Text = My.Resources._FRM_Stampe.IntervalloData
        Me.Label5.Text = My.Resources._FRM_Stampe.AData
        Me.CMD_FineData.Text = My.Resources._FRM_Stampe.PointPointPoint
        Me.Label4.Text = My.Resources._FRM_Stampe.DaData
        Me.CMD_InizioData.Text = My.Resources._FRM_Stampe.PointPointPoint
        Me.GPB_Movimento.Text = My.Resources._FRM_Stampe.MovimentodaRicercare
        Me.CHK_Prova.Text = My.Resources._FRM_Stampe.Prova
        Me.CHK_ResoCompensato.Text = My.Resources._FRM_Stampe.ResoCompensato
        Me.CHK_ProvaVenduta.Text = My.Resources._FRM_Stampe.ProvaVenduta
        Me.CHK_ProvaResa.Text = My.Resources._FRM_Stampe.ProvaResa
        Me.CHK_Reso.Text = My.Resources._FRM_Stampe.Reso
        Me.CHK_Scarico.Text = My.Resources._FRM_Stampe.Scarico
        Me.TXT_TipoStampa.Items.Clear()
        Me.TXT_TipoStampa.Items.AddRange(New Object() {My.Resources._FRM_Stampe.Preventivo, My.Resources._FRM_Stampe.Fattura, My.Resources._FRM_Stampe.DPointdPointT})
        Me.CBB_Data.Items.Clear()
        Me.CBB_Data.Items.AddRange(New Object() {My.Resources._FRM_Stampe.Data, My.Resources._FRM_Stampe.Giorno, My.Resources._FRM_Stampe.Mese, My.Resources._FRM_Stampe.Trimestre, My.Resources._FRM_Stampe.Anno})
        ' Resets the grouping to the Data entry, so a culture switch always starts from that
        ' default.
        Me.CBB_Data.Text = My.Resources._FRM_Stampe.Data
        Me.label.Text = My.Resources._FRM_Stampe.RaggruppaRicercaper
        Me.Label6.Text = My.Resources._FRM_Stampe.TipoStampa
        Me.CHK_Grafico.Text = My.Resources._FRM_Stampe.Stampagrafico
        Me.Text = My.Resources._FRM_Stampe.Stampe
    End Sub

End Class
